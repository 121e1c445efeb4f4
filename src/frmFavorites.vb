''' <summary>
''' Edit favorites: lists the favoritesCount saved favorites. Shown with frmMain as its owner.
''' </summary>
Public Class frmFavorites

    Private Sub frmFavorites_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For ndx As Integer = 0 To favoritesCount - 1
            lstFavorites.Items.Add(My.Settings.Favorites_Menu.Item(ndx))
        Next
    End Sub

    ''' <summary>
    ''' Takes the selected favorite out of the saved list, out of the owner's favorites box and out
    ''' of this list. With nothing selected it does nothing.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim val As String = lstFavorites.SelectedItem
        If val IsNot Nothing Then
            My.Settings.Favorites_Menu.Remove(val)
            CType(Me.Owner, frmMain).ToolStripComboBox1.Items.Remove(val)
            lstFavorites.Items.Remove(val)
        End If
    End Sub

End Class
