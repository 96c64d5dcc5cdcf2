' Stand-in for the maker's shared library, written from this program's callers.
Imports Microsoft.Win32

Namespace Common

    ''' <summary>
    ''' Keeps a form's position and size in the registry between runs, under
    ''' HKEY_CURRENT_USER\Software\(program name)\(window name), and switches the form in and out
    ''' of borderless full screen.
    ''' </summary>
    Public Class WindowState

        Private m_Form As Form
        Private m_KeyPath As String

        Private m_IsFullScreen As Boolean
        Private m_NormalBounds As Rectangle
        Private m_NormalBorderStyle As FormBorderStyle
        Private m_NormalWindowState As FormWindowState

        Public Sub New(ByVal AppName As String, ByVal WindowName As String, ByVal TheForm As Form)
            m_Form = TheForm
            m_KeyPath = "Software\" & AppName & "\" & WindowName
        End Sub

        ''' <summary>
        ''' Moves and sizes the form to the saved bounds.
        ''' </summary>
        ''' <returns>False when nothing was saved for this window, in which case the form is left as
        ''' it is.</returns>
        Public Function Load() As Boolean
            Using Key As RegistryKey = Registry.CurrentUser.OpenSubKey(m_KeyPath)
                If Key Is Nothing Then Return False
                m_Form.Bounds = New Rectangle(CInt(Key.GetValue("Left")), CInt(Key.GetValue("Top")), CInt(Key.GetValue("Width")), CInt(Key.GetValue("Height")))
                Return True
            End Using
        End Function

        ''' <summary>
        ''' Saves the form's normal bounds: those it had before going full screen, or before being
        ''' minimized or maximized.
        ''' </summary>
        Public Sub Save()
            Dim Bounds As Rectangle = m_Form.Bounds
            If m_IsFullScreen Then
                Bounds = m_NormalBounds
            ElseIf m_Form.WindowState <> FormWindowState.Normal Then
                Bounds = m_Form.RestoreBounds
            End If

            Using Key As RegistryKey = Registry.CurrentUser.CreateSubKey(m_KeyPath)
                Key.SetValue("Left", Bounds.Left)
                Key.SetValue("Top", Bounds.Top)
                Key.SetValue("Width", Bounds.Width)
                Key.SetValue("Height", Bounds.Height)
            End Using
        End Sub

        ''' <summary>
        ''' Full screen drops the border and covers the screen the form is on. Switching back gives
        ''' the border, bounds and minimized/maximized state the form had before.
        ''' </summary>
        Public Sub FlipFullScreen()
            If m_IsFullScreen Then
                m_Form.FormBorderStyle = m_NormalBorderStyle
                m_Form.Bounds = m_NormalBounds
                m_Form.WindowState = m_NormalWindowState
            Else
                m_NormalBorderStyle = m_Form.FormBorderStyle
                m_NormalWindowState = m_Form.WindowState
                m_NormalBounds = IIf(m_Form.WindowState = FormWindowState.Normal, m_Form.Bounds, m_Form.RestoreBounds)
                m_Form.WindowState = FormWindowState.Normal
                m_Form.FormBorderStyle = FormBorderStyle.None
                m_Form.Bounds = Screen.FromControl(m_Form).Bounds
            End If
            m_IsFullScreen = Not m_IsFullScreen
        End Sub

    End Class

End Namespace
