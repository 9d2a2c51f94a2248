Public Class GFXTests

    ' A 100x100 picture, left half one colour and right half another, as transform draws it 1:1.
    Private Function MakePicture() As String
        Dim picture As String = Path.GetTempFileName()
        Using bmp As New Bitmap(100, 100), g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.FromArgb(10, 0, 200))
            g.FillRectangle(Brushes.Red, 50, 0, 50, 100)
            bmp.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Return picture
    End Function

    <Fact>
    Public Sub TransformWritesRowsOfTheCharacterInThePictureColours()
        Dim page As String = mdlGFX.transform(MakePicture(), "@")

        Assert.StartsWith("<body bgcolor='#000000'>", page)
        Dim rows As String() = page.Split(New String() {"<br>" & vbCrLf}, StringSplitOptions.None)
        Assert.Equal(25, rows.Length)
        For Each row As String In rows.Skip(1)
            Assert.Equal(49, row.Count(Function(c) c = "@"c))
            ' One font tag per run of one colour: 24 samples of the left colour, then 25 of the right.
            Assert.StartsWith("</font><font color='#0A00C8'>" & New String("@"c, 24) & "</font><font color='#FF0000'>" & New String("@"c, 25), row)
        Next
        Assert.EndsWith("</font>", page)

        ' A second transform makes a page of its own, not one appended to the first.
        Assert.DoesNotContain("@", mdlGFX.transform(MakePicture(), "#"))
    End Sub

    <Fact>
    Public Sub CancelledLoadLeavesTransformOff()
        Dim form As New frmMain()
        form.Show()
        ' Closes the open-file dialog as its Cancel button does.
        Dim closer As New Timer With {.Interval = 500, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    Application.OpenForms.Cast(Of Form)().Last().Close()
                                End Sub

        form.btnLoad.PerformClick()

        Assert.False(form.btnTransform.Enabled)
        Assert.Equal("", form.lblFile.Text)
    End Sub

    <Fact>
    Public Sub SaveITWritesThePageThatTransformMade()
        Dim page As String = mdlGFX.transform(MakePicture(), "#")
        Dim target As String = Path.GetTempFileName()

        mdlGFX.SaveIT(target)

        Assert.Equal(page, File.ReadAllText(target))
    End Sub
End Class
