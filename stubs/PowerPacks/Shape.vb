' Stand-in for the PowerPacks library, which is not to be had here. Written from this program's
' callers: the designers of frmSB128x64 and frmNewGame and the shape scaling in MD.Common.

''' <summary>
''' How the inside of a shape is painted.
''' </summary>
Public Enum FillStyle
    Transparent
    Solid
End Enum

''' <summary>
''' A shape drawn by the ShapeContainer it was added to. A change to a shape redraws that
''' container.
''' </summary>
Public MustInherit Class Shape

    Friend m_Parent As ShapeContainer

    Public Property Name As String

    Public ReadOnly Property Parent As ShapeContainer
        Get
            Return m_Parent
        End Get
    End Property

    Friend MustOverride Sub DrawShape(ByVal g As Graphics)

    Protected Sub Redraw()
        If m_Parent IsNot Nothing Then m_Parent.Invalidate()
    End Sub

End Class

''' <summary>
''' An ellipse filling the rectangle given by Location and Size.
''' </summary>
Public Class OvalShape
    Inherits Shape

    Private m_BorderColor As Color = Color.Black
    Private m_FillColor As Color = Color.Transparent
    Private m_FillStyle As FillStyle = FillStyle.Transparent
    Private m_Location As Point
    Private m_Size As Size = New Size(75, 23)

    Public Property BorderColor As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal value As Color)
            m_BorderColor = value
            Redraw()
        End Set
    End Property

    Public Property FillColor As Color
        Get
            Return m_FillColor
        End Get
        Set(ByVal value As Color)
            m_FillColor = value
            Redraw()
        End Set
    End Property

    Public Property FillStyle As FillStyle
        Get
            Return m_FillStyle
        End Get
        Set(ByVal value As FillStyle)
            m_FillStyle = value
            Redraw()
        End Set
    End Property

    Public Property Location As Point
        Get
            Return m_Location
        End Get
        Set(ByVal value As Point)
            m_Location = value
            Redraw()
        End Set
    End Property

    Public Property Size As Size
        Get
            Return m_Size
        End Get
        Set(ByVal value As Size)
            m_Size = value
            Redraw()
        End Set
    End Property

    Friend Overrides Sub DrawShape(ByVal g As Graphics)
        Dim r As New Rectangle(m_Location, m_Size)
        If m_FillStyle = FillStyle.Solid Then
            Using b As New SolidBrush(m_FillColor)
                g.FillEllipse(b, r)
            End Using
        End If
        Using p As New Pen(m_BorderColor)
            g.DrawEllipse(p, r.X, r.Y, r.Width - 1, r.Height - 1)
        End Using
    End Sub

End Class

''' <summary>
''' A straight line from (X1, Y1) to (X2, Y2).
''' </summary>
Public Class LineShape
    Inherits Shape

    Private m_X1, m_Y1, m_X2, m_Y2 As Integer

    Public Property X1 As Integer
        Get
            Return m_X1
        End Get
        Set(ByVal value As Integer)
            m_X1 = value
            Redraw()
        End Set
    End Property

    Public Property Y1 As Integer
        Get
            Return m_Y1
        End Get
        Set(ByVal value As Integer)
            m_Y1 = value
            Redraw()
        End Set
    End Property

    Public Property X2 As Integer
        Get
            Return m_X2
        End Get
        Set(ByVal value As Integer)
            m_X2 = value
            Redraw()
        End Set
    End Property

    Public Property Y2 As Integer
        Get
            Return m_Y2
        End Get
        Set(ByVal value As Integer)
            m_Y2 = value
            Redraw()
        End Set
    End Property

    Friend Overrides Sub DrawShape(ByVal g As Graphics)
        g.DrawLine(Pens.Black, m_X1, m_Y1, m_X2, m_Y2)
    End Sub

End Class
