' Stand-in for the TurboActivate licence service. It always refuses: never activated, no trial
' days, never genuine, and every call that would reach the licence server throws.
Public Class TurboActivate
    Public Shared Property VersionGUID As String

    Private Shared Function Refus() As Exception
        Return New Exception("Le service de licence a refusé la demande.")
    End Function

    Public Shared Function IsActivated() As Boolean
        Return False
    End Function

    Public Shared Sub UseTrial()
    End Sub

    Public Shared Function TrialDaysRemaining() As Integer
        Return 0
    End Function

    Public Shared Function GetFeatureValue(ByVal name As String) As String
        Throw Refus()
    End Function

    Public Shared Function IsGenuine(ByVal serverOnly As Boolean) As Boolean
        Return False
    End Function

    Public Shared Sub Deactivate(ByVal eraseProductKey As Boolean)
        Throw Refus()
    End Sub

    Public Shared Sub DeactivationRequestToFile(ByVal fichier As String, ByVal eraseProductKey As Boolean)
        Throw Refus()
    End Sub

    Public Shared Sub ExtendTrial(ByVal code As String)
        Throw Refus()
    End Sub
End Class
