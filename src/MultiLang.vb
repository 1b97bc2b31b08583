Imports EmbeddedAssets

''' <summary>
''' Holds one read-only property per interface text, and each one returns the text stored under a
''' fixed resource key. All members are Shared, so every form reads the same resource manager and
''' the same chosen language. The properties are ordered by their names as text rather than by the
''' number in the name, so LocalizedText10 comes before LocalizedText2. Keep that order when adding
''' an entry so the matching property is easy to find.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class MultiLang
    ''' <summary>
    ''' Stays Nothing until the ResourceManager property is first read, and is never reset after
    ''' that. Every text property goes through that property, so the first text read from anywhere
    ''' pays for building the manager. Later reads reuse the same instance.
    ''' </summary>
    Private Shared resourceMan As System.Resources.ResourceManager

    ''' <summary>
    ''' When this is Nothing, which is the starting value, each lookup uses the current UI culture
    ''' of the calling thread. Once it is set, every thread gets texts in this one culture, because
    ''' the field is Shared and is not kept per thread.
    ''' </summary>
    Private Shared resourceCulture As System.Globalization.CultureInfo

    ''' <summary>
    ''' Every member is Shared, so an instance has no state of its own. Creating one changes nothing
    ''' about which texts are returned.
    ''' </summary>
    Friend Sub New()
    End Sub

    ''' <summary>
    ''' Hidden from ordinary member lists in the editor because the text properties are the intended
    ''' way in. Read it directly only to look up a key that has no property of its own. Such a
    ''' direct lookup does not pass the chosen culture unless the caller passes it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As System.Resources.ResourceManager
        Get
            ' This is a reference check, so no equality operator is involved. It runs on every
            ' text read, but it builds the manager only when none is stored yet. Two threads
            ' arriving at the same moment may each build a manager. The one stored last is kept,
            ' and both were built from the same base name and assembly.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name has to match the name of the resources embedded in this assembly
                ' exactly. Language-specific texts are then searched for in satellite assemblies
                ' named after this one. Constructing the manager loads no resources, so a wrong
                ' base name does not show up here. It shows up at the first GetString call as a
                ' MissingManifestResourceException.
                Dim temp As New System.Resources.ResourceManager(StringDecryptor.ReadString(18445), GetType(MultiLang).Assembly)
                ' The field is assigned only after the constructor has returned. Because of that,
                ' the check above sees either Nothing or a finished manager.
                resourceMan = temp
            End If
            ' The manager keeps the resource sets it has loaded for each culture. After the first
            ' lookup in a language, later lookups in that language do not load the resources
            ' again.
            Return resourceMan
        End Get
    End Property

    ''' <summary>
    ''' This is the switch for changing the interface language at run time. It takes effect on the
    ''' next read of any text property. Texts already copied into controls keep the old language
    ''' until they are read and assigned again.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared Property Culture() As System.Globalization.CultureInfo
        Get
            ' Returns Nothing until some caller sets a culture. Nothing here means "use the
            ' thread's current UI culture", not "no language".
            Return resourceCulture
        End Get
        Set(ByVal value As System.Globalization.CultureInfo)
            ' No check is made on the value. Setting a culture with no matching satellite
            ' resources is not an error, because lookups fall back through the parent cultures to
            ' the resources in the main assembly. Setting Nothing goes back to following each
            ' thread's current UI culture.
            resourceCulture = value
        End Set
    End Property

    ''' <summary>
    ''' The number in a property name is only a label and is not passed to the lookup. Here the name
    ''' ends in 1 while the key comes from ReadString(18476). Every property passes a different
    ''' number, so each one reads its own key. A new property needs a number that no other property
    ''' already uses.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText1() As String
        Get
            ' The lookup tries the specific culture first, then its parent culture, then the
            ' resources in the main assembly. If the key is missing from all of them, the result
            ' is Nothing, and a caller that uses it at once will fail there instead of here. If a
            ' culture's resources are found but the key's value is not a string, GetString throws
            ' InvalidOperationException. If no resources can be found for the base name at all, it
            ' throws MissingManifestResourceException.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18476), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Sits directly after LocalizedText1 because the properties are sorted by name as text. The
    ''' numbers passed to ReadString rise in file order: 18476 for LocalizedText1, then 18481 here,
    ''' then 18488 for LocalizedText100.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText10() As String
        Get
            ' Across the properties in this class, the number passed to ReadString rises by 5
            ' after a property with a one-digit name, by 7 after a two-digit name and by 9 after a
            ' three-digit name. Here 18481 is 18476 plus 5 after LocalizedText1. The 18488 used by
            ' LocalizedText100 is 18481 plus 7 after this two-digit name.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18481), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Names need not run without gaps. After LocalizedText100 the next property is
    ''' LocalizedText104, so no property exists for 101 to 103. Code that builds a property name
    ''' from a number cannot count on every number being present.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText100() As String
        Get
            ' 18488 is 7 above the 18481 of LocalizedText10. The next number, 18497 for
            ' LocalizedText104, is 9 higher again, because this name has three digits.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18488), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18497 follows 18488 by the three-digit step of 9. The missing names 101 to 103 leave no
    ''' extra gap in the lookup numbers.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText104() As String
        Get
            ' Visual Basic evaluates the object of a call before its arguments. The
            ' ResourceManager property is therefore read, and on a first read the manager is
            ' built, before ReadString runs. A manager built this way stays stored even if
            ' ReadString or GetString then throws.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18497), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Sorts after LocalizedText104 because "104" and "11" share their first character and "0"
    ''' comes before "1" as text.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText11() As String
        Get
            ' Nothing in this getter catches exceptions. A failure inside ReadString or GetString
            ' reaches the code that read LocalizedText11, with no substitute text.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18506), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No three-digit name from 105 to 111 has a property, so LocalizedText112 follows
    ''' LocalizedText11 directly. Its 18513 is 18506 plus 7, the step after a two-digit name.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText112() As String
        Get
            ' MultiLang keeps no copy of the key between reads. ReadString is called again on
            ' every read of this property, and its result is passed straight on to GetString.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18513), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' From here to LocalizedText119 the names run without a break. Each number is 9 above the one
    ''' before, from 18522 up to 18576, which is 18522 plus 6 times 9.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText113() As String
        Get
            ' This class never changes IgnoreCase on the manager, so the key must match the stored
            ' resource name in letter case. The manager is shared through the ResourceManager
            ' property, so a change to IgnoreCase made there would apply to every text property at
            ' once.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18522), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Its 18531 is 18522 plus 9, the same step as between every pair of neighbouring three-digit
    ''' names in this run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText114() As String
        Get
            ' resourceCulture is read at the moment of this call, not when the property was first
            ' used. A Culture change made on another thread between two reads can leave two texts
            ' on one form in different languages.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18531), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Fourth name in the 113 to 119 run, at 18540.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText115() As String
        Get
            ' The result is an immutable String. A caller that edits the text gets a new string
            ' and cannot change what later reads of LocalizedText115 return.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18540), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18549, nine above the 18540 of LocalizedText115.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText116() As String
        Get
            ' The class carries DebuggerNonUserCodeAttribute, which covers this getter too. By
            ' default the debugger steps over the getter instead of stopping inside it, so a
            ' breakpoint has to be placed in the calling code.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18549), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18558, with 18567 and 18576 following for 118 and 119.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText117() As String
        Get
            ' Nothing here stores the returned text. Reading the property inside a loop repeats
            ' both the ReadString call and the GetString lookup on every pass, so a caller that
            ' needs the same text many times can read it once into a local.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18558), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Second to last of the 11x run, at 18567.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText118() As String
        Get
            ' The property is ReadOnly and has no setter, so a text cannot be replaced at run time
            ' through this class. A different text has to come from the resources of the culture
            ' in use.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18567), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Ends the 113 to 119 run. No property exists for 120 to 129, so the next name in text order
    ''' is LocalizedText12 and not LocalizedText120.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText119() As String
        Get
            ' 18576 is followed by 18585 for LocalizedText12, a step of 9 after this three-digit
            ' name.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18576), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Placed after LocalizedText119 because, after the shared "1", the "2" of "12" sorts after the
    ''' "1" of "119".
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText12() As String
        Get
            ' 18585 is followed by 18592 for LocalizedText13, the step of 7 seen after two-digit
            ' names.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18585), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Comes before LocalizedText130 and LocalizedText131 because "13" is a prefix of both, and a
    ''' shorter prefix sorts first.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText13() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18592), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18599 is 7 above the 18592 of LocalizedText13, the two-digit name just before it.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText130() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18599), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18608 is 9 above 18599. The next name, 133, skips 132.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText131() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18608), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' LocalizedText132 has no property, yet 18617 is still only 9 above the 18608 of
    ''' LocalizedText131. Gaps in the names do not show in the lookup numbers.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText133() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18617), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18626, continuing the step of 9 from LocalizedText133.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText134() As String
        Get
            ' The property is Friend, so only code inside this assembly can read it. Another
            ' assembly cannot reach the text through this property.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18626), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18635, nine above LocalizedText134.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText135() As String
        Get
            ' GetString falls back per key. If the chosen culture's resources hold some texts but
            ' not this one, the text from a parent culture or the main assembly comes back, so a
            ' partly translated language can show mixed languages on one form.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18635), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18644. LocalizedText137 has no property, so LocalizedText138 follows.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText136() As String
        Get
            ' The getter applies no trimming, formatting or replacement. The stored text is
            ' returned exactly as GetString finds it.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18644), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Skips 137, yet 18653 is 18644 plus 9, the usual step.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText138() As String
        Get
            ' A change to the number passed to ReadString still compiles. It shows up only at run
            ' time, when this property returns a different text or Nothing, so callers get no
            ' compile-time warning.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18653), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Last of the 13x names. LocalizedText14 comes next, before LocalizedText140, because "14" is
    ''' a prefix of "140".
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText139() As String
        Get
            ' When resourceCulture is Nothing, GetString follows the thread's UI culture only.
            ' Changing the thread's formatting culture alone does not change which language this
            ' property returns.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18662), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18671 is 9 above the 18662 of LocalizedText139. The step to 18678 for LocalizedText140 is
    ''' then 7, because this name has two digits.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText14() As String
        Get
            ' Setting Culture loads nothing by itself. The first text read after a switch loads
            ' that culture's resources, so that one read may take longer than the ones after it.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18671), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18678. No property exists for 141 or 142, so LocalizedText143 follows.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText140() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18678), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18687 is 9 above 18678 even though two names are skipped in between.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText143() As String
        Get
            ' Apart from building the manager on the very first read anywhere, the getter changes
            ' no state, so reading it in any order or from any form gives the same result for the
            ' same culture.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18687), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18696, one step of 9 after LocalizedText143.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText144() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18696), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18705; 144, 145 and 146 form an unbroken run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText145() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18705), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18714. No LocalizedText147 exists, so LocalizedText148 follows.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText146() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18714), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Sits between LocalizedText146 and LocalizedText150 with no 147 or 149, while 18714, 18723
    ''' and 18732 stay 9 apart.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText148() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18723), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18732 begins the short run 150 to 152. No two-digit LocalizedText15 exists ahead of it.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText150() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18732), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18741, nine above LocalizedText150.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText151() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18741), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Last of the 15x names. No property exists for 153 to 160, so LocalizedText161 comes next.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText152() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18750), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Eight names are skipped between 152 and 161, but 18750 to 18759 is still a single step of 9.
    ''' The numbers count properties, not name values.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText161() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18759), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18768. No property exists for 162 to 165.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText166() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18768), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18777, nine above LocalizedText166.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText167() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18777), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The only 17x name. No property exists for 168 to 176 or for LocalizedText17, and 18786 is
    ''' still 9 above 18777.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText177() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18786), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Begins the unbroken run 185 to 188, with numbers 18795, 18804, 18813 and 18822.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText185() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18795), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18804 in the 185 to 188 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText186() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18804), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18813, one step before the end of the run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText187() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18813), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Ends the 185 to 188 run at 18822. No property exists for 189 to 191.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText188() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18822), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18831 opens the 19x group. No LocalizedText19 or LocalizedText190 sorts ahead of it.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText192() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18831), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18840. No property exists for 194 or 195.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText193() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18840), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18849, nine above LocalizedText193 despite the two skipped names.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText196() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18849), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18858, followed by 18867 for LocalizedText198.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText197() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18858), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The last name beginning with "1". LocalizedText2 follows in text order.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText198() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18867), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Placed after LocalizedText198 because "2" sorts after "198" as text. Its lookup number,
    ''' 18876, follows 18867 from LocalizedText198. That keeps the numbers rising in file order even
    ''' though the name numbers do not.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText2() As String
        Get
            ' A step of 5 follows this one-digit name, to 18881 for LocalizedText205, as 18476
            ' rose to 18481 after LocalizedText1.
            Return ResourceManager.GetString(StringDecryptor.ReadString(18876), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Sorts after LocalizedText2 because "2" is a prefix of "205". No property exists for 20 or
    ''' for 200 to 204.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText205() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18881), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18890, nine above LocalizedText205.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText206() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18890), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18899, with 208 and 209 following at 18908 and 18917.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText207() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18899), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18908 in the 205 to 209 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText208() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18908), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' After 209 the next name is 211, so neither LocalizedText21 nor LocalizedText210 has a
    ''' property.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText209() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18917), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' From 211 to 232 the names run unbroken: 22 properties whose numbers go from 18926 to 19115,
    ''' because 18926 plus 21 times 9 is 19115.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText211() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18926), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18935, second in the 211 to 232 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText212() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18935), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18944, nine above LocalizedText212.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText213() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18944), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18953 in the 211 to 232 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText214() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18953), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18962, continuing the step of 9.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText215() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18962), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18971, nine above LocalizedText215.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText216() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18971), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18980, nine above LocalizedText216.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText217() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18980), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18989, with LocalizedText219 at 18998 next.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText218() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18989), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 18998. The next name, 220, still belongs to the unbroken run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText219() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(18998), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No LocalizedText22 exists. It would sort between 219 and 220, because "22" follows "219" and
    ''' precedes "220" as text.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText220() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19007), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19016, nine above LocalizedText220.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText221() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19016), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19025 in the 220 to 229 stretch.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText222() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19025), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19034, continuing the step of 9.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText223() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19034), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19043, nine above LocalizedText223.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText224() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19043), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19052, nine above LocalizedText224.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText225() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19052), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19061, nine above LocalizedText225.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText226() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19061), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19070, nine above LocalizedText226.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText227() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19070), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19079, with 229 at 19088 next.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText228() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19079), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19088, the last 22x name.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText229() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19088), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No LocalizedText23 exists. It would sort between 229 and 230, yet 19097 is one step of 9
    ''' above 19088.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText230() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19097), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19106, nine above LocalizedText230.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText231() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19106), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Ends the 211 to 232 run at 19115. No property exists for 233 or 234.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText232() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19115), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Begins the unbroken run 235 to 246, twelve properties from 19124 to 19223, which is 19124
    ''' plus 11 times 9.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText235() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19124), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19133, second in the 235 to 246 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText236() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19133), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19142, nine above LocalizedText236.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText237() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19142), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19151 in the 235 to 246 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText238() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19151), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19160. LocalizedText240 follows directly.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText239() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19160), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No LocalizedText24 exists between 239 and 240, so 19169 follows 19160 by one step.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText240() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19169), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19178, nine above LocalizedText240.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText241() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19178), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19187, nine above LocalizedText241.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText242() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19187), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19196 in the 240 to 246 stretch.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText243() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19196), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19205, nine above LocalizedText243.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText244() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19205), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19214, one step before the end of the run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText245() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19214), resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property LocalizedText246() As String
        Get
            ' 19223 plus the three-digit step of 9 gives 19232, the number used by
            ' LocalizedText25.
            Return ResourceManager.GetString(StringDecryptor.ReadString(19223), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Two-digit names sort among the three-digit ones here: LocalizedText25 follows
    ''' LocalizedText246. Look for a property by its full name, not by its place in a numeric
    ''' sequence.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText25() As String
        Get
            ' A step of 7 follows this two-digit name, to 19239 for LocalizedText26.
            Return ResourceManager.GetString(StringDecryptor.ReadString(19232), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No 250 to 259 exists, so LocalizedText26 follows LocalizedText25 directly.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText26() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19239), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The only 26x name. No property exists for 260 to 265 or 267 to 269, so LocalizedText27 comes
    ''' next, at 19255, which is 19246 plus 9.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText266() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19246), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19255. LocalizedText28 follows, because no 270 to 279 has a property.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText27() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19255), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19262, seven above LocalizedText27.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText28() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19262), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19269, seven above the two-digit LocalizedText28. No property exists for 280 or 281.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText282() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19269), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No property exists for 283 to 287, yet 19278 is one step of 9 above 19269.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText288() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19278), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19287, nine above LocalizedText288.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText289() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19287), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No LocalizedText29 exists between 289 and 290.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText290() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19296), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19305, nine above LocalizedText290.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText291() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19305), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19314. LocalizedText293 has no property.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText292() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19314), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Skips 293 with a single step of 9, from 19314 to 19323.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText294() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19323), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19332 in the 294 to 299 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText295() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19332), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19341, nine above LocalizedText295.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText296() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19341), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19350, nine above LocalizedText296.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText297() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19350), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19359, with 299 at 19368 next.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText298() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19359), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Last name beginning with "2". LocalizedText30 follows, because "3" sorts after "2".
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText299() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19368), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19377 is 9 above the 19368 of LocalizedText299. The step to 19384 for LocalizedText300 is
    ''' then 7.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText30() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19377), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19384 begins the run 300 to 304, which ends at 19420.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText300() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19384), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19393, nine above LocalizedText300.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText301() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19393), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19402 in the 300 to 304 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText302() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19402), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19411, nine above LocalizedText302.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText303() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19411), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Ends the 300 to 304 run. LocalizedText305 has no property.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText304() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19420), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Skips 305, yet 19429 is only 9 above 19420.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText306() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19429), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19438, nine above LocalizedText306.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText307() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19438), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19447, nine above LocalizedText307.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText308() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19447), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19456. No LocalizedText31 exists between 309 and 310.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText309() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19456), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19465, nine above LocalizedText309.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText310() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19465), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19474 in the 310 to 315 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText311() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19474), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19483, nine above LocalizedText311.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText312() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19483), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19492, nine above LocalizedText312.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText313() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19492), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19501, nine above LocalizedText313.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText314() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19501), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19510. LocalizedText316 has no property.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText315() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19510), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Skips 316 with one step of 9, to 19519.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText317() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19519), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19528, nine above LocalizedText317.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText318() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19528), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19537. No LocalizedText32 exists between 319 and 320.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText319() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19537), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19546, nine above LocalizedText319.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText320() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19546), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19555 in the 320 to 324 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText321() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19555), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19564, nine above LocalizedText321.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText322() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19564), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19573, nine above LocalizedText322.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText323() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19573), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19582. LocalizedText325 has no property.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText324() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19582), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Skips 325, yet 19591 is 9 above 19582.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText326() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19591), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19600. LocalizedText328 has no property.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText327() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19600), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19609, still 9 above 19600 despite the skipped 328.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText329() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19609), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Sits between LocalizedText329 and LocalizedText331, because "33" follows "329" and precedes
    ''' "331" as text. 19618 is 9 above 19609, and the step to 19625 is 7.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText33() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19618), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19625, seven above the two-digit LocalizedText33. No LocalizedText330 exists.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText331() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19625), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Skips 332, with 19634 one step of 9 above 19625.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText333() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19634), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Skips 334, with 19643 one step of 9 above 19634.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText335() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19643), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19652 begins the unbroken run 335 to 349.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText336() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19652), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19661, nine above LocalizedText336.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText337() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19661), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19670 in the 336 to 349 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText338() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19670), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19679. No LocalizedText34 exists between 339 and 340.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText339() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19679), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19688, nine above LocalizedText339.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText340() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19688), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19697, nine above LocalizedText340.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText341() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19697), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19706 in the 340 to 349 stretch.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText342() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19706), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19715, nine above LocalizedText342.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText343() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19715), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19724, nine above LocalizedText343.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText344() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19724), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19733, nine above LocalizedText344.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText345() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19733), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19742, nine above LocalizedText345.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText346() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19742), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19751, nine above LocalizedText346.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText347() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19751), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19760, with 349 at 19769 next.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText348() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19760), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Last 34x name. LocalizedText35 follows, at 19769 plus 9, which is 19778.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText349() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19769), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Sorts between 349 and 350 because "35" is a prefix of "350". The step after it, to 19785, is
    ''' 7.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText35() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19778), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Begins the longest unbroken run, 350 to 406: 57 properties from 19785 to 20289, because
    ''' 19785 plus 56 times 9 is 20289.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText350() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19785), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19794, nine above LocalizedText350.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText351() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19794), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19803 in the 350 to 406 run.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText352() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19803), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19812, nine above LocalizedText352.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText353() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19812), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19821, nine above LocalizedText353.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText354() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19821), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19830, nine above LocalizedText354.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText355() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19830), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19839, nine above LocalizedText355.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText356() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19839), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19848, nine above LocalizedText356.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText357() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19848), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19857, nine above LocalizedText357.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText358() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19857), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19866. No LocalizedText36 exists between 359 and 360.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText359() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19866), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19875, nine above LocalizedText359, as the run continues without a two-digit name.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText360() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19875), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19884, nine above LocalizedText360.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText361() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19884), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19893, nine above LocalizedText361.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText362() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19893), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19902, nine above LocalizedText362.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText363() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19902), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19911, nine above LocalizedText363.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText364() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19911), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19920, nine above LocalizedText364.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText365() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19920), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19929, nine above LocalizedText365.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText366() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19929), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19938, nine above LocalizedText366.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText367() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19938), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19947, nine above LocalizedText367.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText368() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19947), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19956. No LocalizedText37 exists between 369 and 370.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText369() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19956), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19965, which is 19785 plus 20 times 9, twenty places into the run that starts at
    ''' LocalizedText350.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText370() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19965), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19974, nine above LocalizedText370.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText371() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19974), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19983, nine above LocalizedText371.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText372() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19983), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 19992, nine above LocalizedText372.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText373() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(19992), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20001, nine above LocalizedText373.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText374() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20001), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20010, nine above LocalizedText374.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText375() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20010), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20019, nine above LocalizedText375.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText376() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20019), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20028, nine above LocalizedText376.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText377() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20028), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20037, nine above LocalizedText377.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText378() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20037), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20046. No LocalizedText38 exists between 379 and 380.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText379() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20046), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20055, which is 19785 plus 30 times 9.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText380() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20055), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20064, nine above LocalizedText380.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText381() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20064), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20073, nine above LocalizedText381.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText382() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20073), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20082, nine above LocalizedText382.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText383() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20082), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20091, nine above LocalizedText383.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText384() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20091), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20100, nine above LocalizedText384.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText385() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20100), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20109, nine above LocalizedText385.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText386() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20109), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20118, nine above LocalizedText386.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText387() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20118), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20127, nine above LocalizedText387.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText388() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20127), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20136. No LocalizedText39 exists between 389 and 390.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText389() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20136), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20145, which is 19785 plus 40 times 9.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText390() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20145), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20154, nine above LocalizedText390.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText391() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20154), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20163, nine above LocalizedText391.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText392() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20163), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20172, nine above LocalizedText392.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText393() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20172), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20181, nine above LocalizedText393.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText394() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20181), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20190, nine above LocalizedText394.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText395() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20190), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20199, nine above LocalizedText395.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText396() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20199), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20208, nine above LocalizedText396.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText397() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20208), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20217, nine above LocalizedText397.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText398() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20217), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Last name beginning with "3", at 20226. No LocalizedText4 or LocalizedText40 exists, so
    ''' LocalizedText400 comes next.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText399() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20226), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20235, which is 19785 plus 50 times 9. "4" names appear only as 400 to 406.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText400() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20235), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20244, nine above LocalizedText400.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText401() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20244), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20253, nine above LocalizedText401.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText402() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20253), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20262, nine above LocalizedText402.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText403() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20262), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20271, nine above LocalizedText403.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText404() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20271), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20280, nine above LocalizedText404.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText405() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20280), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Ends the 350 to 406 run and is the last three-digit name. The names that follow have one or
    ''' two digits.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText406() As String
        Get
            ' 20289 plus the three-digit step of 9 gives 20298, the number used by LocalizedText5.
            Return ResourceManager.GetString(StringDecryptor.ReadString(20289), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No property exists for 3 or 4, and LocalizedText5 is the first one-digit name after
    ''' LocalizedText2. Any text meant for those numbers has to be read through ResourceManager with
    ''' its key.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText5() As String
        Get
            ' A step of 5 follows this one-digit name, to 20303 for LocalizedText51. No
            ' LocalizedText50 exists.
            Return ResourceManager.GetString(StringDecryptor.ReadString(20298), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Begins the unbroken run 51 to 59, from 20303 to 20359, which is 20303 plus 8 times 7.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText51() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20303), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20310, seven above LocalizedText51.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText52() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20310), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20317, seven above LocalizedText52.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText53() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20317), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20324, seven above LocalizedText53.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText54() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20324), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20331, seven above LocalizedText54.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText55() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20331), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20338, seven above LocalizedText55.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText56() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20338), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20345, seven above LocalizedText56.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText57() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20345), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20352, with 59 at 20359 next.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText58() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20352), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Ends the 51 to 59 run at 20359.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText59() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20359), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Sorts after LocalizedText59 because "6" follows "5" as text. 20366 is 7 above 20359.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText6() As String
        Get
            ' A step of 5 follows, to 20371 for LocalizedText61. No LocalizedText60 exists.
            Return ResourceManager.GetString(StringDecryptor.ReadString(20366), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20371 begins the short run 61 to 63.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText61() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20371), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20378, seven above LocalizedText61.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText62() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20378), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Ends the 61 to 63 run. No property exists for 64 to 69.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText63() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20385), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Follows LocalizedText63 directly, at 20392, which is 20385 plus 7.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText7() As String
        Get
            ' A step of 5 follows, to 20397 for LocalizedText75. No property exists for 70 to 74.
            Return ResourceManager.GetString(StringDecryptor.ReadString(20392), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20397. LocalizedText76 has no property.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText75() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20397), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Skips 76, yet 20404 is only 7 above 20397.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText77() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20404), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No property exists for 78 or 79, so this one-digit name follows LocalizedText77, at 20411,
    ''' which is 20404 plus 7.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText8() As String
        Get
            ' A step of 5 follows, to 20416 for LocalizedText80.
            Return ResourceManager.GetString(StringDecryptor.ReadString(20411), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Begins the unbroken run 80 to 89, from 20416 to 20479, which is 20416 plus 9 times 7.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText80() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20416), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20423, seven above LocalizedText80.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText81() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20423), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20430, seven above LocalizedText81.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText82() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20430), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20437, seven above LocalizedText82.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText83() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20437), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20444, seven above LocalizedText83.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText84() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20444), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20451, seven above LocalizedText84.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText85() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20451), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20458, seven above LocalizedText85.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText86() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20458), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20465, seven above LocalizedText86.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText87() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20465), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20472, with 89 at 20479 next.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText88() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20472), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Ends the 80 to 89 run. LocalizedText9 follows, because "9" sorts after "89".
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText89() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20479), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20486 is 20479 plus 7. The step after this one-digit name is 5.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText9() As String
        Get
            ' The next number, 20491 for LocalizedText90, is 20486 plus 5.
            Return ResourceManager.GetString(StringDecryptor.ReadString(20486), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20491 begins the last run, 90 to 93.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText90() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20491), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20498, seven above LocalizedText90.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText91() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20498), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' 20505, with LocalizedText93 at 20512 next.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText92() As String
        Get
            Return ResourceManager.GetString(StringDecryptor.ReadString(20505), resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This is the last property and passes the highest lookup number, 20512. A new property added
    ''' at the end in name order would need a number that no property above already uses. Two
    ''' properties sharing one key would always return the same text.
    ''' </summary>
    Friend Shared ReadOnly Property LocalizedText93() As String
        Get
            ' 20512 is 20505 plus 7, the step after the two-digit LocalizedText92.
            Return ResourceManager.GetString(StringDecryptor.ReadString(20512), resourceCulture)
        End Get
    End Property
End Class
