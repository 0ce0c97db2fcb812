' Stand-in for CheckTalents (outside colour drop-down that can't be had here): drops down a grid
' of colour swatches under the button and hands the picked colour to the colour picker.
Public Class CheckTalents
    Public Shared Sub ShowDropDown(ByVal button As Control, ByVal picker As uc_select_color)
        Dim drop As New ToolStripDropDown
        drop.LayoutStyle = ToolStripLayoutStyle.Table
        CType(drop.LayoutSettings, TableLayoutSettings).ColumnCount = 8
        For Each c As Color In New Color() {Color.Black, Color.Gray, Color.Silver, Color.White, Color.Maroon, Color.Red, Color.Orange, Color.Yellow, _
                                            Color.Olive, Color.Lime, Color.Green, Color.Teal, Color.Aqua, Color.Blue, Color.Navy, Color.Purple}
            Dim swatch As New ToolStripButton
            swatch.AutoSize = False
            swatch.Size = New Size(18, 18)
            swatch.BackColor = c
            swatch.ToolTipText = ColorTranslator.ToHtml(c)
            AddHandler swatch.Click, Sub() picker.color = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)
            drop.Items.Add(swatch)
        Next
        drop.Show(button, New Point(0, button.Height))
    End Sub
End Class
