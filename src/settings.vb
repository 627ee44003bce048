''' <summary>
''' Chooses which items the tray menu (mainfrm.cm) shows: each item is listed, ticked while it is
''' shown. The choice holds while the program runs.
''' </summary>
Public Class settings

    Private Sub settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each item As ToolStripItem In mainfrm.cm.Items
            CheckedListBox1.Items.Add(item.Text, item.Available)
        Next
    End Sub

    ' The list holds the menu's items in the menu's order, so an entry's index is its item's index.
    Private Sub CheckedListBox1_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles CheckedListBox1.ItemCheck
        mainfrm.cm.Items(e.Index).Available = (e.NewValue = CheckState.Checked)
    End Sub
End Class
