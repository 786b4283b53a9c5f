''' <summary>
''' On load, shows the count of items in convert's checked list.
''' </summary>
Public Class converting

    Private Sub converting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbltotal.Text = convert.checkedListBox1.Items.Count
    End Sub
End Class
