' Stand-in for the maker's licensing library, which is not to be had here. It holds no key,
' accepts none and always answers as an unregistered copy in the unlimited trial.

Imports System.Collections.ObjectModel

Namespace Registration

    Public Class RegMain

        Public Enum VerifyRegReturn
            Unregistered
            Quit
        End Enum

        Public Enum FeatureStateReturn
            Enable
            Disable
        End Enum

        Private ReadOnly m_ProgramName As String
        Private ReadOnly m_ProgramCode As Long
        Private ReadOnly m_Version As String
        Private ReadOnly m_Url As String
        Private ReadOnly m_LowerProgramCodes As New List(Of Long)
        Private m_TrialUnlimited As Boolean
        Private m_LastReminder As DateTime = DateTime.Now

        Public Property RegisterNowURL As String
        Public Property HideSerialReg As Boolean
        Public Property Icon As Icon

        ''' <summary>
        ''' The forms that show the 'Unregistered' notice.
        ''' </summary>
        Public ReadOnly Property UnlicensedNoticeContainers As New UnlicensedNoticeCollection

        Public Sub New(ByVal programName As String, ByVal code As Long, ByVal version As String, ByVal url As String)
            m_ProgramName = programName
            m_ProgramCode = code
            m_Version = version
            m_Url = url
        End Sub

        Public Sub AddLowerProgramCode(ByVal code As Long)
            m_LowerProgramCodes.Add(code)
        End Sub

        ''' <summary>
        ''' The trial never runs out.
        ''' </summary>
        Public Sub TrialUnlimited()
            m_TrialUnlimited = True
        End Sub

        ''' <summary>
        ''' The unlimited trial lets the program run, unregistered.
        ''' </summary>
        Public Function VerifyRegStartUp() As VerifyRegReturn
            Return VerifyRegReturn.Unregistered
        End Function

        ''' <summary>
        ''' No program code is registered, so every code's features need overriding.
        ''' </summary>
        Public Function ProgramCodeRequiresOverride(ByVal code As Long) As Boolean
            Return True
        End Function

        ''' <summary>
        ''' Tells the user the feature needs a registered copy and keeps it switched off.
        ''' </summary>
        Public Function FeatureEnable(ByVal code As Long, ByVal featureName As String) As FeatureStateReturn
            MsgBox("""" & featureName & """ needs a registered copy of " & m_ProgramName & "." & vbCrLf & _
                   "This copy is unregistered.", MsgBoxStyle.Information, m_ProgramName)
            Return FeatureStateReturn.Disable
        End Function

        ''' <summary>
        ''' Reminds the user that this copy is unregistered, at most once every so many minutes,
        ''' naming the privileged features in use. Neither the full nor the lower program code is
        ''' registered, so the reminder applies whichever code is passed.
        ''' </summary>
        Public Sub VerifyRegDuringRun(ByVal minutes As Integer, ByVal lowerCode As Long, ByVal privilegedFeatures As Collection, ByVal text As String)
            If DateTime.Now < m_LastReminder.AddMinutes(minutes) Then Exit Sub

            Dim sMessage As String = "This copy of " & m_ProgramName & " is unregistered."
            If privilegedFeatures.Count > 0 Then
                sMessage &= vbCrLf & vbCrLf & "These features in use need a registered copy:"
                For Each sFeature As String In privilegedFeatures
                    sMessage &= vbCrLf & "  " & sFeature
                Next
            End If
            If text <> "" Then sMessage &= vbCrLf & vbCrLf & text

            MsgBox(sMessage, MsgBoxStyle.Information, m_ProgramName)
            m_LastReminder = DateTime.Now
        End Sub

    End Class

    ''' <summary>
    ''' Each control added here gets a small 'Unregistered' label in its bottom right corner.
    ''' </summary>
    Public Class UnlicensedNoticeCollection
        Inherits Collection(Of Control)

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Control)
            MyBase.InsertItem(index, item)

            Dim lblNotice As New Label
            lblNotice.AutoSize = True
            lblNotice.Text = "Unregistered"
            lblNotice.ForeColor = Color.White
            lblNotice.BackColor = Color.Red
            item.Controls.Add(lblNotice)
            lblNotice.Location = New Point(item.ClientSize.Width - lblNotice.Width, item.ClientSize.Height - lblNotice.Height)
            lblNotice.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            lblNotice.BringToFront()
        End Sub

    End Class

End Namespace
