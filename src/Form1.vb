' Records clicked points on a loaded picture and reports their pixel colours. Each MouseDown
' stores the click position in x and y at index i. A double-click reads the colour under each
' stored point inside the bitmap, builds the hex string colors, shows it and resets i. Saving
' writes the latest colors, which stays empty until a double-click has run.
Imports System.IO
Public Class Form1
    Dim str As StreamWriter
    Dim s As StreamReader
    Private Sub 檔案FToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 檔案FToolStripMenuItem.Click

    End Sub

    Private Sub 內容CToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 內容CToolStripMenuItem.Click

    End Sub

    Private Sub 開啟OToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 開啟OToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            PictureBox1.Load(OpenFileDialog1.FileName)
        End If
        '開圖片
    End Sub

    Private Sub 儲存SToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 儲存SToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim textWriter As TextWriter = File.CreateText(SaveFileDialog1.FileName)
            textWriter.WriteLine(colors)
            textWriter.Close()
        End If
        '存檔
    End Sub
    ''' <summary>
    ''' New Short(1000) gives indices 0 to 1000, so 1001 points fit before the first resize.
    ''' </summary>
    Dim x As Short() = New Short(1000) {}
    Dim y As Short() = New Short(1000) {}
    Dim i As Short = 0
    Dim colors As String = ""
    Private Sub PictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        '座標

        If i = 0 Then
            ' i is 0 only at start or after a double-click, so each new point set begins on empty
            ' arrays.
            x = New Short(1000) {}
            y = New Short(1000) {}

        End If
        If i > x.GetUpperBound(0) Then
            ' At i = 1001 the upper bound 1000 is passed, so both arrays grow to upper bound 2001
            ' and keep the stored points.
            ReDim Preserve x(i + 1000)
            ReDim Preserve y(i + 1000)
        End If
        x(i) = e.X
        y(i) = e.Y
        ToolStripStatusLabel1.Text = "Point:" & i.ToString
        ToolStripStatusLabel2.Text = "X:" & x(i)
        ToolStripStatusLabel3.Text = "Y:" & y(i)
        i += 1
    End Sub
    Private Sub PictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDoubleClick
        colors = ""
        Dim bp As Bitmap
        If PictureBox1.Image Is Nothing Then
            i = 0
            Exit Sub
        End If
        bp = New Bitmap(PictureBox1.Image)
        For j As Integer = 0 To i - 1
            ' PictureBox1 fills the window, so a point may lie beside the picture: it has no colour.
            If x(j) >= bp.Width OrElse y(j) >= bp.Height Then Continue For
            Dim c As Color = bp.GetPixel(x(j), y(j))
            ' Each channel is written in hex without padding, so R=5, G=255, B=16 adds "5ff10".
            colors += Convert.ToString(c.R, 16) + Convert.ToString(c.G, 16) + Convert.ToString(c.B, 16)
        Next
        bp.Dispose()
        MsgBox(colors)
        i = 0
        '顏色登入&判斷
    End Sub


End Class
