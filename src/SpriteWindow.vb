' Edits an 8-by-8 black-and-white sprite drawn as a grid of 64 picture boxes, and turns it into
' text lines of the form ".db %bbbbbbbb". Cell clicks and the clear, fill, border and inverse
' buttons change cell colors, and each change clears two flags: one marks the generated text stale
' and the other marks the sprite unsaved. GenerateBinary reads the grid into intbinary and builds
' the text. The copy, save and preview buttons each click the binary button first, so they act on
' fresh text. Saving writes the text box's first eight lines to the chosen file, and closing asks
' to save until one save has succeeded, and after that only when the sprite has changed since.
Imports System.IO

Public Class SpriteWindow
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        '
        ' Required by the Windows Form Designer
        '
        InitializeComponent()

        '
        ' Add any constructor code after InitializeComponent call
        '
    End Sub

    ''' <summary>
    ''' Set once at load from the user's input, then used as the window title, the default save file
    ''' name and in the first close prompt.
    ''' </summary>
    Dim SpriteName As String

    ''' <summary>
    ''' The double-quote character, kept as a constant so the name check can test for it and the
    ''' error message can show it.
    ''' </summary>
    Const Quotes As Char = Chr(34)

    ''' <summary>
    ''' True while binarytextbox holds text built from the current grid; every method that changes a
    ''' cell clears it, so the next GenerateBinary rebuilds instead of returning the box's text.
    ''' </summary>
    Dim binarygenerated As Boolean
    ''' <summary>
    ''' Holds 1 for a black cell and 0 otherwise, with indexes 1 to 8 in each dimension and index 0
    ''' unused; only GenerateBinary writes it and paintpreview reads it.
    ''' </summary>
    Dim intbinary(8, 8) As Integer
    ''' <summary>
    ''' Cleared by any change to the grid and set by a successful file write; the close check reads
    ''' it only once oncesaved is true.
    ''' </summary>
    Dim saved As Boolean
    ''' <summary>
    ''' Set by the first successful write and never cleared afterwards, so it chooses which of the
    ''' two close prompts applies.
    ''' </summary>
    Dim oncesaved As Boolean
    Private Sub SpriteWindow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The loop ends only when the name passes InValidName; cancelling the box returns an empty
        ' string, which holds none of the checked characters and so also ends the loop.
        Do
            ' The default text "<Enter Name>" contains < and >, so accepting it unchanged fails
            ' the check and asks again.
            SpriteName = InputBox("Enter the name for the sprite:", "New Sprite", "<Enter Name>")
            If InValidName(SpriteName) = False Then
                Exit Do
            Else
                MsgBox("Invalid name entered. Invalid characters are:" + vbCrLf + ", . / < > ? ; ' : " + Quotes + " [ ] \ { } | `", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Error")
            End If
        Loop
        Me.Text = SpriteName
        ' Presets the save dialog's file name so the first save offers the sprite name.
        SaveAs.FileName = SpriteName
    End Sub

    Private Function InValidName(ByVal SpriteName As String) As Boolean
        ' Returns true when the name holds any one of the sixteen tested characters; InStr returns
        ' 0 for an absent character, so an empty name counts as valid.
        If InStr(SpriteName, "<") > 0 OrElse InStr(SpriteName, ">") > 0 OrElse InStr(SpriteName, ",") > 0 OrElse InStr(SpriteName, ".") > 0 OrElse InStr(SpriteName, "/") > 0 OrElse InStr(SpriteName, "?") > 0 OrElse InStr(SpriteName, ";") > 0 OrElse InStr(SpriteName, ":") > 0 OrElse InStr(SpriteName, "'") > 0 OrElse InStr(SpriteName, Quotes) > 0 OrElse InStr(SpriteName, "[") > 0 OrElse InStr(SpriteName, "{") > 0 OrElse InStr(SpriteName, "]") > 0 OrElse InStr(SpriteName, "}") > 0 OrElse InStr(SpriteName, "\") > 0 OrElse InStr(SpriteName, "|") > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' One handler serves all 64 cells; the sender identifies which cell to toggle.
    ''' </summary>
    Private Sub pixel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic0101.Click, pic0102.Click, pic0103.Click, pic0104.Click, pic0105.Click, pic0106.Click, pic0107.Click, pic0108.Click, pic0201.Click, pic0202.Click, pic0203.Click, pic0204.Click, pic0205.Click, pic0206.Click, pic0207.Click, pic0208.Click, pic0301.Click, pic0302.Click, pic0303.Click, pic0304.Click, pic0305.Click, pic0306.Click, pic0307.Click, pic0308.Click, pic0401.Click, pic0402.Click, pic0403.Click, pic0404.Click, pic0405.Click, pic0406.Click, pic0407.Click, pic0408.Click, pic0501.Click, pic0502.Click, pic0503.Click, pic0504.Click, pic0505.Click, pic0506.Click, pic0507.Click, pic0508.Click, pic0601.Click, pic0602.Click, pic0603.Click, pic0604.Click, pic0605.Click, pic0606.Click, pic0607.Click, pic0608.Click, pic0701.Click, pic0702.Click, pic0703.Click, pic0704.Click, pic0705.Click, pic0706.Click, pic0707.Click, pic0708.Click, pic0801.Click, pic0802.Click, pic0803.Click, pic0804.Click, pic0805.Click, pic0806.Click, pic0807.Click, pic0808.Click
        clickevent(sender)
    End Sub

    ''' <summary>
    ''' Colors all 64 cells alike; Clear passes white and Fill passes black.
    ''' </summary>
    Private Sub SetAll(ByVal color As System.Drawing.Color)
        pic0101.BackColor = color
        pic0102.BackColor = color
        pic0103.BackColor = color
        pic0104.BackColor = color
        pic0105.BackColor = color
        pic0106.BackColor = color
        pic0107.BackColor = color
        pic0108.BackColor = color
        pic0201.BackColor = color
        pic0202.BackColor = color
        pic0203.BackColor = color
        pic0204.BackColor = color
        pic0205.BackColor = color
        pic0206.BackColor = color
        pic0207.BackColor = color
        pic0208.BackColor = color
        pic0301.BackColor = color
        pic0302.BackColor = color
        pic0303.BackColor = color
        pic0304.BackColor = color
        pic0305.BackColor = color
        pic0306.BackColor = color
        pic0307.BackColor = color
        pic0308.BackColor = color
        pic0401.BackColor = color
        pic0402.BackColor = color
        pic0403.BackColor = color
        pic0404.BackColor = color
        pic0405.BackColor = color
        pic0406.BackColor = color
        pic0407.BackColor = color
        pic0408.BackColor = color
        pic0501.BackColor = color
        pic0502.BackColor = color
        pic0503.BackColor = color
        pic0504.BackColor = color
        pic0505.BackColor = color
        pic0506.BackColor = color
        pic0507.BackColor = color
        pic0508.BackColor = color
        pic0601.BackColor = color
        pic0602.BackColor = color
        pic0603.BackColor = color
        pic0604.BackColor = color
        pic0605.BackColor = color
        pic0606.BackColor = color
        pic0607.BackColor = color
        pic0608.BackColor = color
        pic0701.BackColor = color
        pic0702.BackColor = color
        pic0703.BackColor = color
        pic0704.BackColor = color
        pic0705.BackColor = color
        pic0706.BackColor = color
        pic0707.BackColor = color
        pic0708.BackColor = color
        pic0801.BackColor = color
        pic0802.BackColor = color
        pic0803.BackColor = color
        pic0804.BackColor = color
        pic0805.BackColor = color
        pic0806.BackColor = color
        pic0807.BackColor = color
        pic0808.BackColor = color
        ' Marks the binary stale and the sprite unsaved.
        binarygenerated = False
        saved = False
    End Sub

    ''' <summary>
    ''' Blackens the outer ring of 28 cells, those with 01 or 08 in either half of the name, and
    ''' leaves the inner cells unchanged; pic0808 is set twice, which is harmless.
    ''' </summary>
    Private Sub setborder()
        pic0101.BackColor = Color.Black
        pic0102.BackColor = Color.Black
        pic0103.BackColor = Color.Black
        pic0104.BackColor = Color.Black
        pic0105.BackColor = Color.Black
        pic0106.BackColor = Color.Black
        pic0107.BackColor = Color.Black
        pic0108.BackColor = Color.Black
        pic0201.BackColor = Color.Black
        pic0301.BackColor = Color.Black
        pic0401.BackColor = Color.Black
        pic0501.BackColor = Color.Black
        pic0601.BackColor = Color.Black
        pic0701.BackColor = Color.Black
        pic0801.BackColor = Color.Black
        pic0802.BackColor = Color.Black
        pic0803.BackColor = Color.Black
        pic0804.BackColor = Color.Black
        pic0805.BackColor = Color.Black
        pic0806.BackColor = Color.Black
        pic0807.BackColor = Color.Black
        pic0808.BackColor = Color.Black
        pic0208.BackColor = Color.Black
        pic0308.BackColor = Color.Black
        pic0408.BackColor = Color.Black
        pic0508.BackColor = Color.Black
        pic0608.BackColor = Color.Black
        pic0708.BackColor = Color.Black
        pic0808.BackColor = Color.Black
        ' Marks the binary stale and the sprite unsaved.
        binarygenerated = False
        saved = False
    End Sub

    ''' <summary>
    ''' Black turns white and any other color turns black, so a toggled cell is always one of the
    ''' two colors the generator tells apart.
    ''' </summary>
    Private Sub clickevent(ByVal sender As System.Object)
        If CType(sender, System.Windows.Forms.PictureBox).BackColor.Equals(Color.Black) Then
            sender.backcolor = Color.White
        Else
            sender.backcolor = Color.Black
        End If
        binarygenerated = False
        saved = False
    End Sub

    ''' <summary>
    ''' Inverts the sprite by toggling each cell once; every toggle clears both flags, leaving them
    ''' as a single click would.
    ''' </summary>
    Private Sub clicks()
        clickevent(pic0101)
        clickevent(pic0102)
        clickevent(pic0103)
        clickevent(pic0104)
        clickevent(pic0105)
        clickevent(pic0106)
        clickevent(pic0107)
        clickevent(pic0108)
        clickevent(pic0201)
        clickevent(pic0202)
        clickevent(pic0203)
        clickevent(pic0204)
        clickevent(pic0205)
        clickevent(pic0206)
        clickevent(pic0207)
        clickevent(pic0208)
        clickevent(pic0301)
        clickevent(pic0302)
        clickevent(pic0303)
        clickevent(pic0304)
        clickevent(pic0305)
        clickevent(pic0306)
        clickevent(pic0307)
        clickevent(pic0308)
        clickevent(pic0401)
        clickevent(pic0402)
        clickevent(pic0403)
        clickevent(pic0404)
        clickevent(pic0405)
        clickevent(pic0406)
        clickevent(pic0407)
        clickevent(pic0408)
        clickevent(pic0501)
        clickevent(pic0502)
        clickevent(pic0503)
        clickevent(pic0504)
        clickevent(pic0505)
        clickevent(pic0506)
        clickevent(pic0507)
        clickevent(pic0508)
        clickevent(pic0601)
        clickevent(pic0602)
        clickevent(pic0603)
        clickevent(pic0604)
        clickevent(pic0605)
        clickevent(pic0606)
        clickevent(pic0607)
        clickevent(pic0608)
        clickevent(pic0701)
        clickevent(pic0702)
        clickevent(pic0703)
        clickevent(pic0704)
        clickevent(pic0705)
        clickevent(pic0706)
        clickevent(pic0707)
        clickevent(pic0708)
        clickevent(pic0801)
        clickevent(pic0802)
        clickevent(pic0803)
        clickevent(pic0804)
        clickevent(pic0805)
        clickevent(pic0806)
        clickevent(pic0807)
        clickevent(pic0808)
    End Sub

    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        ' Clear is SetAll with white, which also marks the text stale and the sprite unsaved.
        SetAll(Color.White)
    End Sub

    Private Sub btnfillblack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfillblack.Click
        SetAll(Color.Black)
    End Sub

    Private Sub border_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles border.Click
        setborder()
    End Sub

    Private Sub inverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inverse.Click
        ' Inverse flips every cell through clicks.
        clicks()
    End Sub

    ''' <summary>
    ''' When binarygenerated is set, returns the box's current text instead of rereading the grid;
    ''' that text matches the grid only because btnbinary_Click, the one caller, stores each result
    ''' in binarytextbox.
    ''' </summary>
    Private Function GenerateBinary() As String
        If binarygenerated = True Then
            Return binarytextbox.Text
        End If
        Dim i, j As Integer
        Dim blackblocks(8, 8) As Boolean
        Dim result As String

        ' Cell picAABB goes to blackblocks(AA, BB), and only pure black counts as set.
        blackblocks(1, 1) = pic0101.BackColor.Equals(Color.Black)
        blackblocks(1, 2) = pic0102.BackColor.Equals(Color.Black)
        blackblocks(1, 3) = pic0103.BackColor.Equals(Color.Black)
        blackblocks(1, 4) = pic0104.BackColor.Equals(Color.Black)
        blackblocks(1, 5) = pic0105.BackColor.Equals(Color.Black)
        blackblocks(1, 6) = pic0106.BackColor.Equals(Color.Black)
        blackblocks(1, 7) = pic0107.BackColor.Equals(Color.Black)
        blackblocks(1, 8) = pic0108.BackColor.Equals(Color.Black)

        blackblocks(2, 1) = pic0201.BackColor.Equals(Color.Black)
        blackblocks(2, 2) = pic0202.BackColor.Equals(Color.Black)
        blackblocks(2, 3) = pic0203.BackColor.Equals(Color.Black)
        blackblocks(2, 4) = pic0204.BackColor.Equals(Color.Black)
        blackblocks(2, 5) = pic0205.BackColor.Equals(Color.Black)
        blackblocks(2, 6) = pic0206.BackColor.Equals(Color.Black)
        blackblocks(2, 7) = pic0207.BackColor.Equals(Color.Black)
        blackblocks(2, 8) = pic0208.BackColor.Equals(Color.Black)

        blackblocks(3, 1) = pic0301.BackColor.Equals(Color.Black)
        blackblocks(3, 2) = pic0302.BackColor.Equals(Color.Black)
        blackblocks(3, 3) = pic0303.BackColor.Equals(Color.Black)
        blackblocks(3, 4) = pic0304.BackColor.Equals(Color.Black)
        blackblocks(3, 5) = pic0305.BackColor.Equals(Color.Black)
        blackblocks(3, 6) = pic0306.BackColor.Equals(Color.Black)
        blackblocks(3, 7) = pic0307.BackColor.Equals(Color.Black)
        blackblocks(3, 8) = pic0308.BackColor.Equals(Color.Black)

        blackblocks(4, 1) = pic0401.BackColor.Equals(Color.Black)
        blackblocks(4, 2) = pic0402.BackColor.Equals(Color.Black)
        blackblocks(4, 3) = pic0403.BackColor.Equals(Color.Black)
        blackblocks(4, 4) = pic0404.BackColor.Equals(Color.Black)
        blackblocks(4, 5) = pic0405.BackColor.Equals(Color.Black)
        blackblocks(4, 6) = pic0406.BackColor.Equals(Color.Black)
        blackblocks(4, 7) = pic0407.BackColor.Equals(Color.Black)
        blackblocks(4, 8) = pic0408.BackColor.Equals(Color.Black)

        blackblocks(5, 1) = pic0501.BackColor.Equals(Color.Black)
        blackblocks(5, 2) = pic0502.BackColor.Equals(Color.Black)
        blackblocks(5, 3) = pic0503.BackColor.Equals(Color.Black)
        blackblocks(5, 4) = pic0504.BackColor.Equals(Color.Black)
        blackblocks(5, 5) = pic0505.BackColor.Equals(Color.Black)
        blackblocks(5, 6) = pic0506.BackColor.Equals(Color.Black)
        blackblocks(5, 7) = pic0507.BackColor.Equals(Color.Black)
        blackblocks(5, 8) = pic0508.BackColor.Equals(Color.Black)

        blackblocks(6, 1) = pic0601.BackColor.Equals(Color.Black)
        blackblocks(6, 2) = pic0602.BackColor.Equals(Color.Black)
        blackblocks(6, 3) = pic0603.BackColor.Equals(Color.Black)
        blackblocks(6, 4) = pic0604.BackColor.Equals(Color.Black)
        blackblocks(6, 5) = pic0605.BackColor.Equals(Color.Black)
        blackblocks(6, 6) = pic0606.BackColor.Equals(Color.Black)
        blackblocks(6, 7) = pic0607.BackColor.Equals(Color.Black)
        blackblocks(6, 8) = pic0608.BackColor.Equals(Color.Black)

        blackblocks(7, 1) = pic0701.BackColor.Equals(Color.Black)
        blackblocks(7, 2) = pic0702.BackColor.Equals(Color.Black)
        blackblocks(7, 3) = pic0703.BackColor.Equals(Color.Black)
        blackblocks(7, 4) = pic0704.BackColor.Equals(Color.Black)
        blackblocks(7, 5) = pic0705.BackColor.Equals(Color.Black)
        blackblocks(7, 6) = pic0706.BackColor.Equals(Color.Black)
        blackblocks(7, 7) = pic0707.BackColor.Equals(Color.Black)
        blackblocks(7, 8) = pic0708.BackColor.Equals(Color.Black)

        blackblocks(8, 1) = pic0801.BackColor.Equals(Color.Black)
        blackblocks(8, 2) = pic0802.BackColor.Equals(Color.Black)
        blackblocks(8, 3) = pic0803.BackColor.Equals(Color.Black)
        blackblocks(8, 4) = pic0804.BackColor.Equals(Color.Black)
        blackblocks(8, 5) = pic0805.BackColor.Equals(Color.Black)
        blackblocks(8, 6) = pic0806.BackColor.Equals(Color.Black)
        blackblocks(8, 7) = pic0807.BackColor.Equals(Color.Black)
        blackblocks(8, 8) = pic0808.BackColor.Equals(Color.Black)

        For j = 1 To 8
            For i = 1 To 8
                ' CInt(True) is -1 in Visual Basic, so negating it gives 1 for black and 0 for
                ' anything else.
                intbinary(i, j) = CInt(blackblocks(i, j)) * -1
            Next
        Next

        ' Output line j gathers intbinary(1, j) through intbinary(8, j), so each line lists the
        ' eight cells that share the last two digits of their names, with first index 1 leftmost.
        For j = 1 To 8
            For i = 1 To 8
                If (i = 1) Then
                    result = result + ".db " + "%"
                End If
                result = result + intbinary(i, j).ToString
                ' Lines are joined with vbCrLf, and the last line gets ", 0" and no line break,
                ' which gives exactly eight lines.
                If i = 8 Then
                    If j = 8 Then
                        result = result + ", 0"
                    Else
                        result = result + vbCrLf
                    End If
                End If
            Next
        Next
        ' Marks the result current, so later calls return the box's text until some grid change
        ' clears the flag.
        binarygenerated = True
        Return result
    End Function

    Private Sub btnbinary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbinary.Click
        binarytextbox.Text = GenerateBinary()
    End Sub

    Private Sub copybtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copybtn.Click
        ' Refreshes the text before copying all of it to the clipboard; the final Select(0, 0)
        ' removes the selection the copy needed.
        btnbinary.PerformClick()
        binarytextbox.SelectAll()
        binarytextbox.Copy()
        binarytextbox.Select(0, 0)
    End Sub

    ''' <summary>
    ''' Runs when the user confirms a file name in the SaveAs dialog that btnsave_Click opens.
    ''' </summary>
    Private Sub SaveAs_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveAs.FileOk
        Dim i As Integer
        Dim rows(8) As String
        ' One row a line, as the box shows it, whatever line break the box keeps. The last row
        ' keeps its trailing ", 0".
        For i = 1 To 8
            rows(i) = binarytextbox.Lines(i - 1)
        Next
        Dim objwriter As StreamWriter
        ' If the StreamWriter constructor throws, objwriter stays Nothing, and the Finally block
        ' checks for that before closing.
        Try
            objwriter = New StreamWriter(SaveAs.FileName)
            For i = 1 To 8
                objwriter.WriteLine(rows(i))
            Next
            ' The flags are set only after all eight lines are written, so a failed write leaves
            ' both close prompts in force.
            oncesaved = True
            saved = True
        Catch
            MsgBox("Error writing to file!", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Error")
        Finally
            If Not objwriter Is Nothing Then
                objwriter.Close()
            End If
        End Try
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' Regenerates the text first, because FileOk writes whatever binarytextbox holds.
        btnbinary.PerformClick()
        SaveAs.ShowDialog()
    End Sub

    ''' <summary>
    ''' Draws each black cell of intbinary as a small square in previewlabel. It shows the grid as it
    ''' was at the last generation, not as it is now.
    ''' </summary>
    Private Sub paintpreview()
        ' Draws directly on the label's surface, so the drawing is not kept by the label; the
        ' form's Paint handler redraws it on each form repaint.
        Dim g As Graphics
        g = previewlabel.CreateGraphics()
        ' Clears the label first, so cells that have turned white since the last drawing
        ' disappear.
        g.Clear(Color.White)
        Dim pen As New Pen(Color.Black, 3)
        Dim x, y As Integer
        ' Example: x = 8, y = 1 draws the square at (29, 1), which is the last 4-pixel cell of the
        ' top row.
        For x = 1 To 8
            For y = 1 To 8
                If intbinary(x, y) = 1 Then
                    ' Uses the column as x and the row as y, each cell 4 pixels square in the
                    ' 32-pixel label: a 3-pixel pen around a 1-pixel square.
                    g.DrawRectangle(pen, New Rectangle((x - 1) * 4 + 1, (y - 1) * 4 + 1, 1, 1))
                End If
            Next
        Next
        pen.Dispose()
        g.Dispose()
    End Sub

    Private Sub btnpreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpreview.Click
        ' Updates intbinary, then invalidates the form so that its Paint event calls paintpreview.
        btnbinary.PerformClick()
        Me.Invalidate()
    End Sub

    Private Sub SpriteWindow_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Any repaint of the form also redraws the preview from intbinary.
        paintpreview()
    End Sub

    Private Sub SpriteWindow_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Before the first successful save, prompts on every close.
        If oncesaved = False Then
            ' Yes opens the save dialog and then lets the close continue, whether or not a file is
            ' written; Cancel keeps the form open; No closes without saving.
            Select Case MsgBox("Sprite " + SpriteName + " is not saved. Save now?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Critical)
                Case MsgBoxResult.Yes
                    btnsave.PerformClick()
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                Case MsgBoxResult.Retry
                Case MsgBoxResult.Abort
                Case MsgBoxResult.Ignore
            End Select
        ElseIf saved = False Then
            ' Once a save has succeeded, this prompt appears only when the sprite changed since.
            Select Case MsgBox("Changes were made. Save?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Critical)
                ' Handled like the first prompt: Yes opens the save dialog, Cancel keeps the form
                ' open, and No closes.
                Case MsgBoxResult.Yes
                    btnsave.PerformClick()
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub
End Class
