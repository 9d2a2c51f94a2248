''' <summary>
''' Runs the image-to-HTML steps in order: Load keeps the chosen path in lblFile and enables
''' Transform, Transform builds the HTML in txtOutPut and enables View, and View saves it and shows
''' it. Closing the form releases the module's shared bitmap.
''' </summary>
Public Class frmMain

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        CD.Title = "Load a File"
        CD.Multiselect = False
        CD.InitialDirectory = "c:\"
        If CD.ShowDialog() <> DialogResult.OK Then Exit Sub
        lblFile.Text = CD.FileName
        btnTransform.Enabled = True
    End Sub

    Private Sub btnTransform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransform.Click
        Dim replacement As String
        replacement = InputBox("Enter a replacment character ie #", "GFX", "#")
        transform(lblFile.Text, replacement)
        btnView.Enabled = True

    End Sub

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        cleanUP()
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        ' Saving first lets the browser load whatever text txtOutPut holds right now.
        SaveIT("c:\test.html")
        Browser.Navigate("c:\test.html")
    End Sub
End Class
