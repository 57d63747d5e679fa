Imports System.IO
Imports System.Reflection

''' <summary>
''' Drives the real SpriteWindow as the program shows it. The modal InputBox, MsgBox and save
''' dialog are answered from a Windows Forms timer that ticks inside their message loops.
''' </summary>
Public Class SpriteWindowTests
    Implements IDisposable

    Private ReadOnly Window As New SpriteWindow()
    Private ReadOnly Replies As New Queue(Of String)
    ''' <summary>The caption of each dialog the window opened, in order.</summary>
    Private ReadOnly Asked As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks through the UI thread's message loop, so it keeps firing while a
    ''' modal dialog's own loop blocks the test; every 50 ms it answers whatever dialog is open.
    ''' </summary>
    Private WithEvents Answerer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' The folder gets a random name under the temp path. The constructor creates it and Dispose
    ''' deletes it recursively, along with every file the save tests write.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(Folder)
        ' The timer starts before any test shows the window, so the name prompt that Show brings
        ' up is already being answered.
        Answerer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
        Answerer.Dispose()
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' A reply is typed into the dialog's text field, where it has one, and accepted; otherwise
    ''' it names the button to press. A dialog with no reply left is closed.
    ''' </summary>
    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        ' OpenForms is copied to an array first, because closing a dialog or clicking its button
        ' changes the collection during the loop.
        For Each dialog In Application.OpenForms.Cast(Of Form)().ToArray()
            If dialog Is Window OrElse Not dialog.Visible Then Continue For
            ' Each visible dialog's caption is recorded before it is answered, so a dialog that is
            ' closed for lack of a reply still appears in Asked.
            Asked.Add(dialog.Text)
            If Replies.Count = 0 Then
                dialog.Close()
                Continue For
            End If
            Dim reply = Replies.Dequeue()
            ' Only the dialog's direct child controls are searched; an editable ComboBox counts as
            ' a text field, a drop-down list does not.
            Dim field = dialog.Controls.Cast(Of Control)().FirstOrDefault(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))
            If field IsNot Nothing Then
                field.Text = reply
                dialog.AcceptButton.PerformClick()
            Else
                ' The button must match the reply text exactly; First throws if none does, which
                ' fails the test.
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = reply).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Replies are queued before Show because the window asks for a name as soon as it is shown.
    ''' </summary>
    Private Sub Open(ParamArray replies As String())
        Answer(replies)
        Window.Show()
        Application.DoEvents()
    End Sub

    Private Sub Answer(ParamArray replies As String())
        ' Clearing Asked here lets each assertion see only the dialogs opened by the next action;
        ' leftover replies are not removed.
        Asked.Clear()
        For Each reply In replies
            Me.Replies.Enqueue(reply)
        Next
    End Sub

    Private Function Find(name As String) As Control
        ' The search is recursive, and Single throws on zero or several matches, so each name must
        ' be unique in the window.
        Return Window.Controls.Find(name, True).Single()
    End Function

    Private Sub Press(button As String)
        CType(Find(button), Button).PerformClick()
    End Sub

    Private Function Cell(column As Integer, row As Integer) As PictureBox
        ' Names use two-digit column then row, so Cell(3, 2) looks up "pic0302"; columns and rows
        ' run from 1 to 8.
        Return Find(String.Format("pic{0:00}{1:00}", column, row))
    End Function

    Private Sub ClickCell(column As Integer, row As Integer)
        ' A PictureBox has no PerformClick, so the protected OnClick is invoked through reflection
        ' to raise Click as a mouse click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Cell(column, row), {EventArgs.Empty})
    End Sub

    ''' <summary>The cells as eight strings, one a row, 1 for black, leftmost cell first.</summary>
    Private Function Grid() As String()
        ' Any colour other than black counts as 0; after ClickCell(3, 2), element 1 (row 2) reads
        ' "00100000".
        Return Enumerable.Range(1, 8).Select(Function(row) String.Concat(Enumerable.Range(1, 8).Select(Function(column) If(Cell(column, row).BackColor.Equals(Color.Black), "1", "0")))).ToArray()
    End Function

    Private Function Rows() As String()
        Return CType(Find("binarytextbox"), RichTextBox).Lines
    End Function

    Private Function Member(name As String) As Object
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim field = GetType(SpriteWindow).GetField(name, flags)
        ' A non-public instance field is tried first, then a property of the same name, so a
        ' member that is not a plain field is still found.
        Return If(field IsNot Nothing, field.GetValue(Window), GetType(SpriteWindow).GetProperty(name, flags).GetValue(Window))
    End Function

    ''' <summary>
    ''' Saves as Save As does: the binary is generated, then the dialog's OK runs its FileOk handler.
    ''' </summary>
    Private Sub SaveTo(file As String)
        ' The binary is generated first because the file holds the text box's rows. FileOk is then
        ' called directly with no sender, so no dialog opens and no reply is used.
        Press("btnbinary")
        CType(Member("SaveAs"), SaveFileDialog).FileName = file
        GetType(SpriteWindow).GetMethod("SaveAs_FileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Window, {Nothing, New ComponentModel.CancelEventArgs()})
    End Sub

    ''' <summary>
    ''' These rows match DrawShip. Row 1 has cells 1 and 8 black, giving %10000001. Row 2 has cell
    ''' 2, giving %01000000. Row 8 has cell 4, giving %00010000, and only the last row ends with ",
    ''' 0".
    ''' </summary>
    Private Shared ReadOnly ShipRows As String() = {".db %10000001", ".db %01000000", ".db %00000000", ".db %00000000", ".db %00000000", ".db %00000000", ".db %00000000", ".db %00010000, 0"}

    Private Sub DrawShip()
        ClickCell(1, 1)
        ClickCell(8, 1)
        ClickCell(2, 2)
        ClickCell(4, 8)
    End Sub

    <Fact>
    Public Sub StartAsksTheNameAgainUntilItHasNoBadCharacter()
        ' The name with "<" is refused, the Error box is answered OK, and the prompt returns for
        ' "Ship".
        Open("Sh<ip", "OK", "Ship")

        Assert.Equal({"New Sprite", "Error", "New Sprite"}, Asked)
        Assert.Equal("Ship", Window.Text)
        Assert.Equal("Ship", CType(Member("SaveAs"), SaveFileDialog).FileName)
    End Sub

    <Fact>
    Public Sub ClickingACellTogglesItBetweenWhiteAndBlack()
        Open("Ship")
        ClickCell(3, 2)
        Assert.Equal(Color.Black, Cell(3, 2).BackColor)
        Assert.Equal("00100000", Grid()(1))
        ClickCell(3, 2)
        Assert.Equal(Color.White, Cell(3, 2).BackColor)
    End Sub

    <Fact>
    Public Sub FillBlackTurnsEveryCellBlack()
        Open("Ship")
        DrawShip()
        Press("btnfillblack")
        Assert.All(Grid(), Sub(row) Assert.Equal("11111111", row))
    End Sub

    <Fact>
    Public Sub FillWhiteTurnsEveryCellWhite()
        Open("Ship")
        DrawShip()
        Press("btnclear")
        Assert.All(Grid(), Sub(row) Assert.Equal("00000000", row))
    End Sub

    <Fact>
    Public Sub InverseTogglesEveryCell()
        Open("Ship")
        ClickCell(2, 3)
        Press("inverse")
        ' Only cell (2, 3) was black, so after inverting, its row is the only one with a 0:
        ' "10111111".
        Assert.Equal({"11111111", "11111111", "10111111", "11111111", "11111111", "11111111", "11111111", "11111111"}, Grid())
    End Sub

    <Fact>
    Public Sub GenerateBinaryWritesOneDbLineARowLeftmostCellFirst()
        Open("Ship")
        DrawShip()
        Press("btnbinary")
        Assert.Equal(ShipRows, Rows())
    End Sub

    <Fact>
    Public Sub GenerateBinaryAfterAddBorderShowsTheBorder()
        Open("Ship")
        Press("btnclear")
        ' The two presses of Generate show that the border's cells are drawn into the grid, not
        ' only added to the text.
        Press("btnbinary")
        Press("border")
        Press("btnbinary")
        Assert.Equal({".db %11111111", ".db %10000001", ".db %10000001", ".db %10000001", ".db %10000001", ".db %10000001", ".db %10000001", ".db %11111111, 0"}, Rows())
    End Sub

    <Fact>
    Public Sub CopyBinaryPutsTheCurrentRowsOnTheClipboard()
        Open("Ship")
        DrawShip()
        ' The clipboard is cleared so that stale text cannot pass. The split accepts either CRLF
        ' or LF between rows.
        Clipboard.Clear()
        Press("copybtn")
        Assert.Equal(ShipRows, Clipboard.GetText().Split({vbCrLf, vbLf}, StringSplitOptions.None))
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheFileThatTheDialogNames()
        Open("Ship")
        DrawShip()
        Dim file = Path.Combine(Folder, "Ship.z80")
        ' The path is typed into the Save As dialog's file field; that dialog must be the only one
        ' opened.
        Answer(file)
        Press("btnsave")
        Assert.Equal({"Save As"}, Asked)
        Assert.Equal(ShipRows, System.IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub PreviewDrawsTheBlackCellsInTheWhiteSquare()
        Open("Ship")
        ClickCell(1, 1)
        ClickCell(3, 3)
        Press("btnpreview")
        ' DoEvents lets the preview paint before its pixels are read. CopyFromScreen reads the
        ' screen, so the window must be visible on top.
        Application.DoEvents()
        Dim square = Find("previewlabel")
        Dim shot As New Bitmap(square.Width, square.Height)
        Using g = Graphics.FromImage(shot)
            g.CopyFromScreen(square.PointToScreen(Point.Empty), Point.Empty, shot.Size)
        End Using
        ' Each cell is 4 pixels square; the white cell between the two black ones stays white.
        Assert.Equal(Color.Black.ToArgb(), shot.GetPixel(1, 1).ToArgb())
        Assert.Equal(Color.White.ToArgb(), shot.GetPixel(5, 5).ToArgb())
        ' Pixel (9, 9) falls in the third cell along each axis, which is cell (3, 3); pixel (20,
        ' 20) falls in cell (6, 6), which was never clicked.
        Assert.Equal(Color.Black.ToArgb(), shot.GetPixel(9, 9).ToArgb())
        Assert.Equal(Color.White.ToArgb(), shot.GetPixel(20, 20).ToArgb())
    End Sub

    <Fact>
    Public Sub CloseBeforeTheFirstSaveAsksAndCancelKeepsTheWindowOpen()
        Open("Ship")
        ' Cancel on the SpriteStudio prompt stops the close, so no Save As follows and the window
        ' stays shown.
        Answer("Cancel")
        Window.Close()
        Assert.Equal({"SpriteStudio"}, Asked)
        Assert.True(Window.Visible)
    End Sub

    <Fact>
    Public Sub CloseBeforeTheFirstSaveAsksAndYesSavesThroughTheDialog()
        Open("Ship")
        DrawShip()
        Dim file = Path.Combine(Folder, "Ship.z80")
        ' "Yes" answers the close prompt and the path answers the Save As dialog that follows;
        ' closing a form shown with Show disposes it.
        Answer("Yes", file)
        Window.Close()
        Assert.Equal({"SpriteStudio", "Save As"}, Asked)
        Assert.Equal(ShipRows, System.IO.File.ReadAllLines(file))
        Assert.True(Window.IsDisposed)
    End Sub

    <Fact>
    Public Sub CloseAfterASaveAsksOnlyWhenTheSpriteChangedSince()
        Open("Ship")
        SaveTo(Path.Combine(Folder, "Ship.z80"))
        ClickCell(5, 5)
        Answer("Cancel")
        Window.Close()
        Assert.Equal({"SpriteStudio"}, Asked)
        Assert.True(Window.Visible)

        SaveTo(Path.Combine(Folder, "Ship.z80"))
        ' With no replies queued, any dialog would still be closed and recorded, so an empty Asked
        ' proves none opened.
        Answer()
        Window.Close()
        Assert.Empty(Asked)
        Assert.True(Window.IsDisposed)
    End Sub

    <Fact>
    Public Sub EveryButtonThatChangesCellsMarksTheSpriteUnsaved()
        Open("Ship")
        For Each change In {"btnclear", "btnfillblack", "border", "inverse"}
            ' The sprite is saved before each change, so every press starts from saved being True.
            SaveTo(Path.Combine(Folder, "Ship.z80"))
            Assert.True(Member("saved"))
            Press(change)
            Assert.False(Member("saved"), change)
        Next
    End Sub

    <Fact>
    Public Sub SaveThatCannotWriteSaysSoAndLeavesTheSpriteUnsaved()
        Open("Ship")
        Answer("OK")
        ' The "missing" subfolder is never created, so the write fails. The Error box is answered
        ' OK, and oncesaved stays False.
        SaveTo(Path.Combine(Folder, "missing", "Ship.z80"))
        Assert.Equal({"Error"}, Asked)
        Assert.False(Member("oncesaved"))
    End Sub
End Class
