''' <summary>
''' Turns an image into HTML where each sampled pixel becomes one character coloured with that
''' pixel's RGB. transform draws the file into the shared bitmap img, convertToHex reads its pixels,
''' and WriteText appends every piece to frmMain.txtOutPut, which SaveIT later writes to disk.
''' </summary>
Module mdlGFX
    Public working As Boolean
    Dim Drawx As Integer = 0
    Dim drawy As Integer = 0
    Dim img As New Drawing.Bitmap(100, 100)

    Function transform(ByVal file As String, ByVal iChar As String) As String
        frmMain.txtOutPut.Text = ""
        WriteText("<body bgcolor='#000000'>")
        Dim bmp As New Drawing.Bitmap(file)
        Dim g As Drawing.Graphics
        g = Drawing.Graphics.FromImage(img)
        Dim oldColor As String = Nothing
        ' Stretching to 100x100 fixes the sampling grid whatever the source size.
        g.DrawImage(bmp, 0, 0, 100, 100)
        g.Dispose()
        bmp.Dispose()
        drawy = 0
        ' 24 rows by 49 columns: y runs 4 to 96 and x 2 to 98, so every sample lies inside the
        ' bitmap.
        For i As Integer = 0 To 23
            Drawx = 0
            drawy += 4
            WriteText("<br>" & vbCrLf)
            For x As Integer = 0 To 48
                Drawx += 2
                ' A font tag is written only when the colour differs from the previous sample,
                ' even across rows; oldColor starts as Nothing, so the first sample always opens
                ' one.
                If oldColor = convertToHex(Drawx, drawy) Then
                    WriteText(iChar)
                Else
                    oldColor = convertToHex(Drawx, drawy)
                    WriteText("</font><font color='" & oldColor & "'>" & iChar)
                End If
            Next x
        Next i
        WriteText("</font>")
        Return frmMain.txtOutPut.Text
    End Function

    Private Sub WriteText(ByVal iText As String)
        frmMain.txtOutPut.Text = frmMain.txtOutPut.Text & iText
    End Sub

    Sub cleanUP()
        img = Nothing
    End Sub

    Private Function convertToHex(ByVal drawx As Integer, ByVal drawy As Integer) As String
        Dim c As Color
        c = img.GetPixel(drawx, drawy)
        Dim r, g, b As String
        r = Hex(c.R)
        ' Hex gives no leading zero, so 10 becomes "A" and is padded to "0A"; RGB (10,255,0)
        ' yields "#0AFF00".
        If Len(r) < 2 Then r = "0" & r
        g = Hex(c.G)
        If Len(g) < 2 Then g = "0" & g
        b = Hex(c.B)
        If Len(b) < 2 Then b = "0" & b
        Return "#" & r & g & b
    End Function
    Sub SaveIT(ByVal path As String)
        Try
            Dim writer As New System.IO.StreamWriter(path)
            writer.Write(frmMain.txtOutPut.Text)
            writer.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


End Module
