' Stand-in for the maker's shared library, written from this program's callers.
Namespace Common

    ''' <summary>
    ''' Keeps a container's layout in proportion to its size. RecordProps takes the designed
    ''' bounds and font sizes of every control inside the container, and StretchProps scales them
    ''' by how far the container has grown or shrunk since then.
    ''' </summary>
    Public Class Stretch

        Private m_Container As Control
        Private m_RecordedSize As Size
        Private m_Bounds As New Dictionary(Of Control, Rectangle)
        Private m_FontSizes As New Dictionary(Of Control, Single)

        ''' <param name="Container">The form or panel whose controls are stretched.</param>
        ''' <param name="Unused">Not used by this program, which always passes Nothing.</param>
        Public Sub New(ByVal Container As Control, Optional ByVal Unused As Object = Nothing)
            m_Container = Container
        End Sub

        ''' <summary>
        ''' Records the container's client size and, for every control inside it at any depth, its
        ''' bounds and font size. Later stretching always works from these values.
        ''' </summary>
        Public Sub RecordProps()
            m_RecordedSize = m_Container.ClientSize
            m_Bounds.Clear()
            m_FontSizes.Clear()
            RecordControls(m_Container)
        End Sub

        Private Sub RecordControls(ByVal Parent As Control)
            For Each Child As Control In Parent.Controls
                m_Bounds(Child) = Child.Bounds
                m_FontSizes(Child) = Child.Font.Size
                RecordControls(Child)
            Next
        End Sub

        ''' <summary>
        ''' Scales the recorded bounds by the container's change in width and height, and the font
        ''' sizes by the smaller of the two so text still fits. Docked controls are left to their
        ''' docking. A minimized container (no client area) is left alone.
        ''' </summary>
        ''' <param name="Unused">Not used by this program, which passes Nothing or nothing.</param>
        Public Sub StretchProps(Optional ByVal Unused As Object = Nothing)
            Dim NewSize As Size = m_Container.ClientSize
            If NewSize.Width = 0 OrElse NewSize.Height = 0 Then Exit Sub

            Dim ScaleX As Single = NewSize.Width / m_RecordedSize.Width
            Dim ScaleY As Single = NewSize.Height / m_RecordedSize.Height
            Dim ScaleFont As Single = Math.Min(ScaleX, ScaleY)

            For Each Item As KeyValuePair(Of Control, Rectangle) In m_Bounds
                Dim Ctl As Control = Item.Key
                If Ctl.Dock = DockStyle.None Then
                    Ctl.Bounds = New Rectangle(CInt(Item.Value.X * ScaleX), CInt(Item.Value.Y * ScaleY), CInt(Item.Value.Width * ScaleX), CInt(Item.Value.Height * ScaleY))
                End If
                ' The current typeface is kept, so a font set since recording keeps its family.
                Ctl.Font = New Font(Ctl.Font.FontFamily, m_FontSizes(Ctl) * ScaleFont, Ctl.Font.Style, Ctl.Font.Unit)
            Next
        End Sub

    End Class

End Namespace
