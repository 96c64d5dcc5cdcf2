' Stand-in for the PowerPacks library, which is not to be had here. Written from this program's
' callers: the designers of frmSB128x64 and frmNewGame and the shape scaling in MD.Common.

Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D

''' <summary>
''' A control laid over its form or panel that draws the shapes it holds. Its background is
''' transparent, so only the shapes show; the designers add it last, which puts it behind the
''' other controls.
''' </summary>
Public Class ShapeContainer
    Inherits Control

    Private ReadOnly m_Shapes As ShapeCollection

    Public Sub New()
        m_Shapes = New ShapeCollection(Me)
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        Me.BackColor = Color.Transparent
    End Sub

    Public ReadOnly Property Shapes As ShapeCollection
        Get
            Return m_Shapes
        End Get
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        For Each s As Shape In m_Shapes
            s.DrawShape(e.Graphics)
        Next
    End Sub

End Class

''' <summary>
''' The shapes of one container. A shape added here belongs to that container and is drawn by it.
''' </summary>
Public Class ShapeCollection
    Inherits Collection(Of Shape)

    Private ReadOnly m_Owner As ShapeContainer

    Friend Sub New(ByVal owner As ShapeContainer)
        m_Owner = owner
    End Sub

    Public Sub AddRange(ByVal shapes As Shape())
        For Each s As Shape In shapes
            Me.Add(s)
        Next
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
        MyBase.InsertItem(index, item)
        item.m_Parent = m_Owner
        m_Owner.Invalidate()
    End Sub

End Class
