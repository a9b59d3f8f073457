''' <summary>
''' Draws the ToolStrip over the glass frame that MediaBrowserForm extends into its client area by
''' the strip's height. Desktop composition shows glass where that area is painted black, so the
''' strip's background is cleared to black and the glass shows through.
''' </summary>
Public NotInheritable Class GlassToolStripRenderer
    Inherits ToolStripSystemRenderer

    Protected Overrides Sub OnRenderToolStripBackground(ByVal e As ToolStripRenderEventArgs)

        e.Graphics.Clear(Color.Black)
    End Sub
End Class
