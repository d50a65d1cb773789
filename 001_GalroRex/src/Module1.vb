Module Module1

    ''' <summary>
    ''' One SoftwareLock shared program-wide; as a Module member, every form reaches this same
    ''' instance.
    ''' </summary>
    Public SL As New SoftwareLock.SoftwareLock

    ''' <summary>
    ''' Mono lays out an auto-sized ToolStripTextBox 0 px wide, whatever its Size; a minimum width
    ''' on the box it hosts, its own width but at least 100 px, lets it show. Each form with search
    ''' boxes calls this once when it loads.
    ''' </summary>
    Public Sub ShowSearchBoxes(ByVal parent As Control)
        For Each c As Control In parent.Controls
            If TypeOf c Is ToolStrip Then
                For Each box In CType(c, ToolStrip).Items.OfType(Of ToolStripTextBox)()
                    box.TextBox.MinimumSize = New Size(Math.Max(box.Width, 100), 0)
                Next
            End If
            ShowSearchBoxes(c)
        Next
    End Sub

    ''' <summary>
    ''' Mono paints a tool strip button's text before its image, so a caption laid over its
    ''' picture (TextImageRelation.Overlay) is hidden under it; this renderer paints such a caption
    ''' again over the picture. The program sets it for its tool strips when it runs on Mono.
    ''' </summary>
    Public Class CaptionOverImageRenderer
        Inherits ToolStripProfessionalRenderer

        Protected Overrides Sub OnRenderItemImage(ByVal e As ToolStripItemImageRenderEventArgs)
            MyBase.OnRenderItemImage(e)
            If e.Item.TextImageRelation = TextImageRelation.Overlay Then
                TextRenderer.DrawText(e.Graphics, e.Item.Text, e.Item.Font, New Rectangle(Point.Empty, e.Item.Size),
                                      If(e.Item.Enabled, e.Item.ForeColor, SystemColors.GrayText),
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

End Module
