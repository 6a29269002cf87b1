''' <summary>
''' Folder dialog titled frmFolderSelect_title: starts at frmFolderSelect_path, lists the
''' subfolders of the folder in the box (double-click one to enter it, ".." to go up) and hands
''' the box's folder back in frmFolderSelect_path; closed any other way than ＯＫ it leaves "".
''' </summary>
Friend Class frmFolderSelect

    Private Sub frmFolderSelect_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = frmFolderSelect_title
        txtPath.Text = If(IO.Directory.Exists(frmFolderSelect_path), frmFolderSelect_path, APP_PATH)
        frmFolderSelect_path = ""
    End Sub

    Private Sub txtPath_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPath.TextChanged
        lstFolder.Items.Clear()
        If Not IO.Directory.Exists(txtPath.Text) Then Exit Sub
        lstFolder.Items.Add("..")
        For Each dir As String In IO.Directory.GetDirectories(txtPath.Text)
            lstFolder.Items.Add(IO.Path.GetFileName(dir))
        Next
    End Sub

    Private Sub lstFolder_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstFolder.DoubleClick
        If lstFolder.SelectedItem Is Nothing Then Exit Sub
        txtPath.Text = IO.Path.GetFullPath(IO.Path.Combine(txtPath.Text, lstFolder.SelectedItem))
    End Sub

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOk.Click
        frmFolderSelect_path = Trim(txtPath.Text)
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
