' Stand-in for the maker's shared library, written from this program's callers.
Namespace Common

    ''' <summary>
    ''' A frame in the control's BackColor drawn around the selected element. The control sits
    ''' behind the element, in the same container, a frame's width larger all round, and its
    ''' region is cut down to that frame. With no element selected, or HideHighlight set, its
    ''' region is empty and nothing shows.
    ''' </summary>
    Public Class Highlight
        Inherits Control

        Private m_Element As Control
        Private m_HideHighlight As Boolean
        Private m_Thickness As Long
        Private m_ThicknessProportion As Single = 1

        Public Sub New()
            ShowFrame()
        End Sub

        Public Property HideHighlight() As Boolean
            Get
                Return m_HideHighlight
            End Get
            Set(ByVal value As Boolean)
                m_HideHighlight = value
                ShowFrame()
            End Set
        End Property

        ''' <summary>
        ''' Width of the frame in pixels. At 0 the width follows the element's height instead: a
        ''' twentieth of it times ThicknessProportion, and at least one pixel.
        ''' </summary>
        Public Property Thickness() As Long
            Get
                Return m_Thickness
            End Get
            Set(ByVal value As Long)
                m_Thickness = value
                ShowFrame()
            End Set
        End Property

        Public Property ThicknessProportion() As Single
            Get
                Return m_ThicknessProportion
            End Get
            Set(ByVal value As Single)
                m_ThicknessProportion = value
                ShowFrame()
            End Set
        End Property

        ''' <summary>
        ''' Draws the frame again around the element already selected, for after the element has
        ''' moved or the options have changed.
        ''' </summary>
        Public Overloads Sub SelectedElement()
            ShowFrame()
        End Sub

        ''' <summary>
        ''' Frames the given control.
        ''' </summary>
        ''' <param name="FocusElement">Also gives the element the focus.</param>
        Public Overloads Sub SelectedElement(ByVal Element As Object, Optional ByVal FocusElement As Boolean = True)
            m_Element = CType(Element, Control)
            If FocusElement Then m_Element.Focus()
            ShowFrame()
        End Sub

        Private Sub ShowFrame()
            If m_Element Is Nothing OrElse m_HideHighlight Then
                Region = New Region(Rectangle.Empty)
                Exit Sub
            End If

            Dim FrameWidth As Integer = CInt(m_Thickness)
            If FrameWidth = 0 Then FrameWidth = Math.Max(1, CInt(m_Element.Height * m_ThicknessProportion / 20))

            Bounds = Rectangle.Inflate(m_Element.Bounds, FrameWidth, FrameWidth)
            Dim Frame As New Region(New Rectangle(0, 0, Width, Height))
            Frame.Exclude(New Rectangle(FrameWidth, FrameWidth, Width - 2 * FrameWidth, Height - 2 * FrameWidth))
            Region = Frame
            SendToBack()
        End Sub

    End Class

End Namespace
