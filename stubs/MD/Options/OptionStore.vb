' Stand-in for the maker's shared options library, written from this program's callers.
Namespace Options

    ''' <summary>
    ''' Named options of five kinds: keys, colours, texts, pictures and sounds. Each kind has its
    ''' own names, so "Buzzer" can be both a key and a sound. A value is held under "Kind.Name",
    ''' which is also its value name in the registry.
    ''' </summary>
    Public Class OptionStore

        Private m_Values As New Dictionary(Of String, Object)
        Private m_Defaults As New Dictionary(Of String, Object)
        Private m_Disallowed As New List(Of Keys)

        ''' <summary>
        ''' Registers an option, so its value starts as the default.
        ''' </summary>
        Private Sub Add(ByVal Name As String, ByVal Value As Object)
            m_Values(Name) = Value
            m_Defaults(Name) = Value
        End Sub

        Public Sub KeyAdd(ByVal Name As String, ByVal Key As Keys)
            Add("Key." & Name, Key)
        End Sub

        Public Sub ColorAdd(ByVal Name As String, ByVal Value As System.Drawing.Color)
            Add("Color." & Name, Value)
        End Sub

        Public Sub TextAdd(ByVal Name As String, ByVal Value As String)
            Add("Text." & Name, Value)
        End Sub

        Public Sub PictureAdd(ByVal Name As String, ByVal FileName As String)
            Add("Picture." & Name, FileName)
        End Sub

        Public Sub SoundAdd(ByVal Name As String, ByVal FileName As String)
            Add("Sound." & Name, FileName)
        End Sub

        ''' <summary>
        ''' The key of a key option, so callers can write SBOptions("Buzzer").
        ''' </summary>
        Default Public Property Item(ByVal Name As String) As Keys
            Get
                Return m_Values("Key." & Name)
            End Get
            Set(ByVal value As Keys)
                m_Values("Key." & Name) = value
            End Set
        End Property

        Public Property Color(ByVal Name As String) As System.Drawing.Color
            Get
                Return m_Values("Color." & Name)
            End Get
            Set(ByVal value As System.Drawing.Color)
                m_Values("Color." & Name) = value
            End Set
        End Property

        Public Property Text(ByVal Name As String) As String
            Get
                Return m_Values("Text." & Name)
            End Get
            Set(ByVal value As String)
                m_Values("Text." & Name) = value
            End Set
        End Property

        Public Property Picture(ByVal Name As String) As String
            Get
                Return m_Values("Picture." & Name)
            End Get
            Set(ByVal value As String)
                m_Values("Picture." & Name) = value
            End Set
        End Property

        Public Property Sound(ByVal Name As String) As String
            Get
                Return m_Values("Sound." & Name)
            End Get
            Set(ByVal value As String)
                m_Values("Sound." & Name) = value
            End Set
        End Property

        Friend Function KeyDefault(ByVal Name As String) As Keys
            Return m_Defaults("Key." & Name)
        End Function

        Friend Function ColorDefault(ByVal Name As String) As System.Drawing.Color
            Return m_Defaults("Color." & Name)
        End Function

        Public Function SoundDefault(ByVal Name As String) As String
            Return m_Defaults("Sound." & Name)
        End Function

        ''' <summary>
        ''' A disallowed key is refused by KeyTransfer when the user picks it for an action.
        ''' </summary>
        Public Sub KeyDisallow(ByVal Key As Keys)
            m_Disallowed.Add(Key)
        End Sub

        Friend Function KeyDisallowed(ByVal Key As Keys) As Boolean
            Return m_Disallowed.Contains(Key)
        End Function

        ''' <summary>
        ''' Makes this store a copy of Source: values, defaults and disallowed keys. The values are
        ''' keys, colours and strings, so the two stores share nothing that can change.
        ''' </summary>
        Public Sub Copy(ByVal Source As OptionStore)
            m_Values = New Dictionary(Of String, Object)(Source.m_Values)
            m_Defaults = New Dictionary(Of String, Object)(Source.m_Defaults)
            m_Disallowed = New List(Of Keys)(Source.m_Disallowed)
        End Sub

        ''' <summary>
        ''' Reads the saved value of each registered option. An option with no saved value keeps
        ''' the one it has, so options must be registered before this is called.
        ''' </summary>
        Public Sub LoadFromRegistry(ByVal AppName As String)
            Using OptionsKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegistryPath(AppName))
                If OptionsKey Is Nothing Then Exit Sub
                For Each Name As String In New List(Of String)(m_Values.Keys)
                    Dim Value As Object = OptionsKey.GetValue(Name)
                    If Value Is Nothing Then Continue For
                    If Name.StartsWith("Key.") Then
                        m_Values(Name) = CType(CInt(Value), Keys)
                    ElseIf Name.StartsWith("Color.") Then
                        m_Values(Name) = System.Drawing.Color.FromArgb(CInt(Value))
                    Else
                        m_Values(Name) = CStr(Value)
                    End If
                Next
            End Using
        End Sub

        ''' <summary>
        ''' Writes every option. Keys and colours go as numbers (the colour as ARGB), the rest as
        ''' text, with Nothing written as "".
        ''' </summary>
        Public Sub SaveToRegistry(ByVal AppName As String)
            Using OptionsKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RegistryPath(AppName))
                For Each Pair As KeyValuePair(Of String, Object) In m_Values
                    If Pair.Key.StartsWith("Key.") Then
                        OptionsKey.SetValue(Pair.Key, CInt(Pair.Value), Microsoft.Win32.RegistryValueKind.DWord)
                    ElseIf Pair.Key.StartsWith("Color.") Then
                        OptionsKey.SetValue(Pair.Key, CType(Pair.Value, System.Drawing.Color).ToArgb(), Microsoft.Win32.RegistryValueKind.DWord)
                    Else
                        OptionsKey.SetValue(Pair.Key, Convert.ToString(Pair.Value))
                    End If
                Next
            End Using
        End Sub

        Private Function RegistryPath(ByVal AppName As String) As String
            Return "Software\" & AppName & "\Options"
        End Function

    End Class

End Namespace
