' Stand-in for the PowerPacks library, which is not to be had here. Written from this program's
' callers: the designer of frmOptions and its btnPrintForm_Click.

Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO

Namespace Printing

    ''' <summary>
    ''' Prints a form as a picture. There is no printer here, so the page is saved as a PNG file
    ''' instead: at PrintFileName when one is set, otherwise in the temp folder under DocumentName
    ''' (or the form's name) with ".png" added.
    ''' </summary>
    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            ClientAreaOnly
        End Enum

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' Renders the client area of the form and saves it as the printed page.
        ''' </summary>
        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Dim sPath As String = PrintFileName
            If String.IsNullOrEmpty(sPath) Then
                Dim sName As String = DocumentName
                If String.IsNullOrEmpty(sName) Then sName = printForm.Name
                sPath = Path.Combine(Path.GetTempPath(), sName & ".png")
            End If

            ' DrawToBitmap draws a control without its children, so each visible child is drawn
            ' over its parent, back to front, at its place in the client area.
            Using bmpPage As New Bitmap(printForm.ClientSize.Width, printForm.ClientSize.Height)
                printForm.DrawToBitmap(bmpPage, New Rectangle(Point.Empty, printForm.ClientSize))
                Using g As Graphics = Graphics.FromImage(bmpPage)
                    DrawChildren(printForm, g, printForm.PointToScreen(Point.Empty))
                End Using
                bmpPage.Save(sPath, ImageFormat.Png)
            End Using
        End Sub

        Private Shared Sub DrawChildren(ByVal parent As Control, ByVal g As Graphics, ByVal pageOrigin As Point)
            For i As Integer = parent.Controls.Count - 1 To 0 Step -1
                Dim c As Control = parent.Controls(i)
                If c.Visible AndAlso c.Width > 0 AndAlso c.Height > 0 Then
                    Using bmp As New Bitmap(c.Width, c.Height)
                        c.DrawToBitmap(bmp, New Rectangle(0, 0, c.Width, c.Height))
                        Dim oAt As Point = parent.PointToScreen(c.Location)
                        g.DrawImage(bmp, oAt.X - pageOrigin.X, oAt.Y - pageOrigin.Y)
                    End Using
                    DrawChildren(c, g, pageOrigin)
                End If
            Next
        End Sub

    End Class

End Namespace
