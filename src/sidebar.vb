''' <summary>
''' The tray menu as a sidebar: a button for each shown item of mainfrm.cm, in a narrow window
''' along the right edge of the screen's working area. A button clicks its menu item, so the
''' item's own handler in mainfrm runs.
''' </summary>
Public Class sidebar

    Private Sub sidebar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Me.Bounds = New Rectangle(area.Right - Me.Width, area.Top, Me.Width, area.Height)
        For Each item As ToolStripItem In mainfrm.cm.Items
            If item.Available Then
                Dim itemButton As New Button()
                itemButton.Text = item.Text
                itemButton.Tag = item
                itemButton.Width = 220
                ToolTip1.SetToolTip(itemButton, item.ToolTipText)
                AddHandler itemButton.Click, AddressOf ItemButton_Click
                FlowLayoutPanel1.Controls.Add(itemButton)
            End If
        Next
    End Sub

    Private Sub ItemButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(CType(sender, Button).Tag, ToolStripItem).PerformClick()
    End Sub
End Class
