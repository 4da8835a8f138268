<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives Form1 as a user does: menu clicks, mouse events on the picture, and the modal
' dialogs and MsgBox answered from a Windows Forms timer that ticks inside their loops.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own shown
    ''' form and its own empty temporary folder, and Dispose removes both afterwards.
    ''' </summary>
    Private ReadOnly f As New Form1
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(dir)
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
        Directory.Delete(dir, True)
    End Sub

    Private Function Friendly(name As String) As Object
        ' Reads a non-public instance property of the form by name and returns it as Object, so
        ' callers reach members such as FileName, Text or PerformClick through late binding.
        Return GetType(Form1).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ' Runs a call that opens a modal window, and presses its Accept (or Cancel) button until it is gone.
    ' Mono's file dialog was seen to hang when pressed in its first moments, hence the slow tick.
    Private Sub Answering(action As Action, Optional cancel As Boolean = False)
        ' A Windows Forms timer ticks on the UI thread's message loop, so its handler still runs
        ' while the action below is blocked inside a modal loop.
        Dim t As New Timer With {.Interval = 1000}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied first because pressing a button closes
                               ' a form and changes the collection being walked.
                               For Each m As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If m.Modal Then CType(If(cancel, m.CancelButton, m.AcceptButton), IButtonControl).PerformClick()
                               Next
                           End Sub
        t.Start()
        ' Returns only after the modal window has closed, so stopping the timer next keeps it from
        ' ticking into later steps.
        action()
        t.Stop()
        t.Dispose()
    End Sub

    ' 200x120: top left (255,0,0), top right (5,255,0), bottom left (0,0,255), bottom right (18,52,86).
    Private Sub OpenQuarters()
        Dim file As String = Path.Combine(dir, "q.png")
        Using bp As New Bitmap(200, 120)
            For px As Integer = 0 To 199
                For py As Integer = 0 To 119
                    ' Rows above 60 are the top half and columns below 100 are the left half, so
                    ' (150,30) is (5,255,0) and (150,90) is (18,52,86).
                    bp.SetPixel(px, py, If(py < 60, If(px < 100, Color.FromArgb(255, 0, 0), Color.FromArgb(5, 255, 0)),
                                                    If(px < 100, Color.FromArgb(0, 0, 255), Color.FromArgb(18, 52, 86))))
                Next
            Next
            bp.Save(file)
        End Using
        ' The file name is set beforehand, so accepting the dialog opens this bitmap.
        Friendly("OpenFileDialog1").FileName = file
        Answering(Sub() Friendly("開啟OToolStripMenuItem").PerformClick())
    End Sub

    Private Sub Mouse(name As String, x As Integer, y As Integer)
        ' Calls the protected Control handler on PictureBox1 to raise its event as a left-button
        ' press with one click at (x,y).
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(Friendly("PictureBox1"), {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ' A double-click: two MouseDowns, then MouseDoubleClick with its MsgBox.
    Private Sub DoubleClick(x As Integer, y As Integer)
        Mouse("OnMouseDown", x, y)
        Mouse("OnMouseDown", x, y)
        Answering(Sub() Mouse("OnMouseDoubleClick", x, y))
    End Sub

    Private Function Colours() As String
        Return GetType(Form1).GetField("colors", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    Private Function Status() As String
        Return Friendly("ToolStripStatusLabel1").Text & " " & Friendly("ToolStripStatusLabel2").Text & " " & Friendly("ToolStripStatusLabel3").Text
    End Function

    <Fact>
    Public Sub StartShowsFileMenuWithOpenAndSave()
        Dim open As ToolStripMenuItem = Friendly("開啟OToolStripMenuItem")
        Dim save As ToolStripMenuItem = Friendly("儲存SToolStripMenuItem")
        Assert.True(f.Visible)
        Assert.Same(Friendly("檔案FToolStripMenuItem"), open.OwnerItem)
        Assert.Same(open.OwnerItem, save.OwnerItem)
        Assert.Equal(Keys.Control Or Keys.O, open.ShortcutKeys)
        Assert.Equal(Keys.Control Or Keys.S, save.ShortcutKeys)
        Assert.NotNull(open.Image)
        Assert.NotNull(save.Image)
        ' No point has been recorded yet, so each label shows only its caption and the three are
        ' joined by spaces.
        Assert.Equal("Point: X: Y:", Status())
    End Sub

    <Fact>
    Public Sub OpenShowsThePictureAtItsOwnSize()
        OpenQuarters()
        Assert.Equal(New Size(200, 120), Friendly("PictureBox1").Image.Size)
    End Sub

    <Fact>
    Public Sub ClicksAreNumberedInTheStatusBar()
        OpenQuarters()
        Mouse("OnMouseDown", 150, 30)
        ' The first recorded point is numbered 0.
        Assert.Equal("Point:0 X:150 Y:30", Status())
        Mouse("OnMouseDown", 50, 90)
        Assert.Equal("Point:1 X:50 Y:90", Status())
    End Sub

    ' Parts are not zero-padded: (5,255,0) gives "5ff0", (0,0,255) gives "00ff".
    ' A double-click before any picture reads nothing and drops its points; a point beside the picture has no colour.
    <Fact>
    Public Sub DoubleClickReadsTheColourOfEveryRecordedPoint()
        DoubleClick(50, 30)
        OpenQuarters()
        Mouse("OnMouseDown", 150, 30)
        Mouse("OnMouseDown", 300, 200)
        Mouse("OnMouseDown", 50, 90)
        DoubleClick(150, 90)
        ' The traced points are (150,30), giving 5ff0; (300,200), outside the picture, giving
        ' nothing; (50,90), giving 00ff; then the double-click's two presses at (150,90), each
        ' giving 12, 34 and 56 from 18, 52 and 86.
        Assert.Equal("5ff000ff123456123456", Colours())
    End Sub

    <Fact>
    Public Sub SaveWritesTheColoursToTheChosenFile()
        OpenQuarters()
        DoubleClick(50, 30)
        Dim file As String = Path.Combine(dir, "out.txt")
        Friendly("SaveFileDialog1").FileName = file
        Answering(Sub() Friendly("儲存SToolStripMenuItem").PerformClick())
        ' The double-click's two presses at (50,30) both read red (ff,0,0), which gives ff00
        ' twice, followed by one line break.
        Assert.Equal("ff00ff00" & Environment.NewLine, IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub NextClickAfterADoubleClickStartsANewList()
        OpenQuarters()
        Mouse("OnMouseDown", 150, 30)
        DoubleClick(150, 90)
        Mouse("OnMouseDown", 50, 90)
        ' The point count restarts at 0 after the double-click.
        Assert.Equal("Point:0 X:50 Y:90", Status())
        Answering(Sub() Mouse("OnMouseDoubleClick", 50, 90))
        ' The double-click is raised without its presses, so only the press at (50,90) is read, as
        ' 00ff.
        Assert.Equal("00ff", Colours())
    End Sub

    <Fact>
    Public Sub CancelledOpenOrSaveChangesNothing()
        OpenQuarters()
        Dim box As PictureBox = Friendly("PictureBox1")
        Dim shown As Image = box.Image
        Answering(Sub() Friendly("開啟OToolStripMenuItem").PerformClick(), cancel:=True)
        ' The same Image object is still shown after the cancelled open.
        Assert.Same(shown, box.Image)
        DoubleClick(50, 30)
        Dim out As String = Path.Combine(dir, "out.txt")
        Friendly("SaveFileDialog1").FileName = out
        Answering(Sub() Friendly("儲存SToolStripMenuItem").PerformClick(), cancel:=True)
        ' The cancelled save never creates the file, even though its name was preset.
        Assert.False(IO.File.Exists(out))
    End Sub
End Class
