Partial Class SpriteWindow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pic0305 As System.Windows.Forms.PictureBox
    Friend WithEvents binarytextbox As System.Windows.Forms.RichTextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents SaveAs As System.Windows.Forms.SaveFileDialog
    Friend WithEvents copybtn As System.Windows.Forms.Button
    Friend WithEvents btnbinary As System.Windows.Forms.Button
    Friend WithEvents previewlabel As System.Windows.Forms.Label
    Friend WithEvents btnpreview As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents border As System.Windows.Forms.Button
    Friend WithEvents pic0101 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0201 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0202 As System.Windows.Forms.PictureBox
    Friend WithEvents inverse As System.Windows.Forms.Button
    Friend WithEvents pic0102 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0203 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0103 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0204 As System.Windows.Forms.PictureBox
    Friend WithEvents btnfillblack As System.Windows.Forms.Button
    Friend WithEvents pic0104 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0108 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0107 As System.Windows.Forms.PictureBox
    Friend WithEvents btnclear As System.Windows.Forms.Button
    Friend WithEvents Label As System.Windows.Forms.Label
    Friend WithEvents pic0106 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0105 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pic0208 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0207 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0206 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0205 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0502 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0301 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0401 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0801 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0802 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0501 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0601 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0701 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0702 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0308 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0408 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0307 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0407 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0602 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0306 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0406 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0503 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0405 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0805 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0803 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0505 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0708 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0608 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0808 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0703 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0508 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0607 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0707 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0603 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0807 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0507 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0606 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0504 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0706 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0806 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0506 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0605 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0804 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0705 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0304 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0404 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0604 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0303 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0403 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0302 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0704 As System.Windows.Forms.PictureBox
    Friend WithEvents pic0402 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SpriteWindow))
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.previewlabel = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.copybtn = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.btnbinary = New System.Windows.Forms.Button
        Me.inverse = New System.Windows.Forms.Button
        Me.border = New System.Windows.Forms.Button
        Me.btnfillblack = New System.Windows.Forms.Button
        Me.btnclear = New System.Windows.Forms.Button
        Me.Label = New System.Windows.Forms.Label
        Me.pic0208 = New System.Windows.Forms.PictureBox
        Me.pic0308 = New System.Windows.Forms.PictureBox
        Me.pic0408 = New System.Windows.Forms.PictureBox
        Me.pic0108 = New System.Windows.Forms.PictureBox
        Me.pic0207 = New System.Windows.Forms.PictureBox
        Me.pic0307 = New System.Windows.Forms.PictureBox
        Me.pic0407 = New System.Windows.Forms.PictureBox
        Me.pic0107 = New System.Windows.Forms.PictureBox
        Me.pic0206 = New System.Windows.Forms.PictureBox
        Me.pic0306 = New System.Windows.Forms.PictureBox
        Me.pic0406 = New System.Windows.Forms.PictureBox
        Me.pic0106 = New System.Windows.Forms.PictureBox
        Me.pic0205 = New System.Windows.Forms.PictureBox
        Me.pic0305 = New System.Windows.Forms.PictureBox
        Me.pic0405 = New System.Windows.Forms.PictureBox
        Me.pic0105 = New System.Windows.Forms.PictureBox
        Me.pic0805 = New System.Windows.Forms.PictureBox
        Me.pic0505 = New System.Windows.Forms.PictureBox
        Me.pic0708 = New System.Windows.Forms.PictureBox
        Me.pic0608 = New System.Windows.Forms.PictureBox
        Me.pic0808 = New System.Windows.Forms.PictureBox
        Me.pic0508 = New System.Windows.Forms.PictureBox
        Me.pic0607 = New System.Windows.Forms.PictureBox
        Me.pic0707 = New System.Windows.Forms.PictureBox
        Me.pic0807 = New System.Windows.Forms.PictureBox
        Me.pic0507 = New System.Windows.Forms.PictureBox
        Me.pic0606 = New System.Windows.Forms.PictureBox
        Me.pic0706 = New System.Windows.Forms.PictureBox
        Me.pic0806 = New System.Windows.Forms.PictureBox
        Me.pic0506 = New System.Windows.Forms.PictureBox
        Me.pic0605 = New System.Windows.Forms.PictureBox
        Me.pic0705 = New System.Windows.Forms.PictureBox
        Me.pic0204 = New System.Windows.Forms.PictureBox
        Me.pic0304 = New System.Windows.Forms.PictureBox
        Me.pic0404 = New System.Windows.Forms.PictureBox
        Me.pic0104 = New System.Windows.Forms.PictureBox
        Me.pic0203 = New System.Windows.Forms.PictureBox
        Me.pic0303 = New System.Windows.Forms.PictureBox
        Me.pic0403 = New System.Windows.Forms.PictureBox
        Me.pic0103 = New System.Windows.Forms.PictureBox
        Me.pic0202 = New System.Windows.Forms.PictureBox
        Me.pic0302 = New System.Windows.Forms.PictureBox
        Me.pic0402 = New System.Windows.Forms.PictureBox
        Me.pic0102 = New System.Windows.Forms.PictureBox
        Me.pic0201 = New System.Windows.Forms.PictureBox
        Me.pic0301 = New System.Windows.Forms.PictureBox
        Me.pic0401 = New System.Windows.Forms.PictureBox
        Me.pic0101 = New System.Windows.Forms.PictureBox
        Me.pic0801 = New System.Windows.Forms.PictureBox
        Me.pic0501 = New System.Windows.Forms.PictureBox
        Me.pic0704 = New System.Windows.Forms.PictureBox
        Me.pic0604 = New System.Windows.Forms.PictureBox
        Me.pic0804 = New System.Windows.Forms.PictureBox
        Me.pic0504 = New System.Windows.Forms.PictureBox
        Me.pic0603 = New System.Windows.Forms.PictureBox
        Me.pic0703 = New System.Windows.Forms.PictureBox
        Me.pic0803 = New System.Windows.Forms.PictureBox
        Me.pic0503 = New System.Windows.Forms.PictureBox
        Me.pic0602 = New System.Windows.Forms.PictureBox
        Me.pic0702 = New System.Windows.Forms.PictureBox
        Me.pic0802 = New System.Windows.Forms.PictureBox
        Me.pic0502 = New System.Windows.Forms.PictureBox
        Me.pic0601 = New System.Windows.Forms.PictureBox
        Me.pic0701 = New System.Windows.Forms.PictureBox
        Me.binarytextbox = New System.Windows.Forms.RichTextBox
        Me.btnpreview = New System.Windows.Forms.Button
        Me.SaveAs = New System.Windows.Forms.SaveFileDialog
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.previewlabel, Me.Panel1, Me.pic0208, Me.pic0308, Me.pic0408, Me.pic0108, Me.pic0207, Me.pic0307, Me.pic0407, Me.pic0107, Me.pic0206, Me.pic0306, Me.pic0406, Me.pic0106, Me.pic0205, Me.pic0305, Me.pic0405, Me.pic0105, Me.pic0805, Me.pic0505, Me.pic0708, Me.pic0608, Me.pic0808, Me.pic0508, Me.pic0607, Me.pic0707, Me.pic0807, Me.pic0507, Me.pic0606, Me.pic0706, Me.pic0806, Me.pic0506, Me.pic0605, Me.pic0705, Me.pic0204, Me.pic0304, Me.pic0404, Me.pic0104, Me.pic0203, Me.pic0303, Me.pic0403, Me.pic0103, Me.pic0202, Me.pic0302, Me.pic0402, Me.pic0102, Me.pic0201, Me.pic0301, Me.pic0401, Me.pic0101, Me.pic0801, Me.pic0501, Me.pic0704, Me.pic0604, Me.pic0804, Me.pic0504, Me.pic0603, Me.pic0703, Me.pic0803, Me.pic0503, Me.pic0602, Me.pic0702, Me.pic0802, Me.pic0502, Me.pic0601, Me.pic0701, Me.binarytextbox, Me.btnpreview})
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(464, 502)
        Me.Panel2.TabIndex = 1
        '
        'previewlabel
        '
        Me.previewlabel.BackColor = System.Drawing.Color.White
        Me.previewlabel.Location = New System.Drawing.Point(352, 408)
        Me.previewlabel.Name = "previewlabel"
        Me.previewlabel.Size = New System.Drawing.Size(32, 32)
        Me.previewlabel.TabIndex = 67
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel3, Me.inverse, Me.border, Me.btnfillblack, Me.btnclear, Me.Label})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(120, 502)
        Me.Panel1.TabIndex = 65
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.copybtn, Me.btnsave, Me.btnbinary})
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 334)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(120, 168)
        Me.Panel3.TabIndex = 5
        '
        'copybtn
        '
        Me.copybtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copybtn.Location = New System.Drawing.Point(-2, 48)
        Me.copybtn.Name = "copybtn"
        Me.copybtn.Size = New System.Drawing.Size(120, 40)
        Me.copybtn.TabIndex = 67
        Me.copybtn.Text = "Copy Binary"
        '
        'btnsave
        '
        Me.btnsave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.Location = New System.Drawing.Point(0, 88)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(120, 40)
        Me.btnsave.TabIndex = 66
        Me.btnsave.Text = "Save As..."
        '
        'btnbinary
        '
        Me.btnbinary.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbinary.Name = "btnbinary"
        Me.btnbinary.Size = New System.Drawing.Size(120, 40)
        Me.btnbinary.TabIndex = 6
        Me.btnbinary.Text = "Generate Binary"
        '
        'inverse
        '
        Me.inverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inverse.Location = New System.Drawing.Point(8, 176)
        Me.inverse.Name = "inverse"
        Me.inverse.Size = New System.Drawing.Size(96, 32)
        Me.inverse.TabIndex = 4
        Me.inverse.Text = "Inverse"
        '
        'border
        '
        Me.border.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.border.Location = New System.Drawing.Point(8, 136)
        Me.border.Name = "border"
        Me.border.Size = New System.Drawing.Size(96, 32)
        Me.border.TabIndex = 3
        Me.border.Text = "Add Border"
        '
        'btnfillblack
        '
        Me.btnfillblack.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfillblack.Location = New System.Drawing.Point(8, 96)
        Me.btnfillblack.Name = "btnfillblack"
        Me.btnfillblack.Size = New System.Drawing.Size(96, 32)
        Me.btnfillblack.TabIndex = 2
        Me.btnfillblack.Text = "Fill Black"
        '
        'btnclear
        '
        Me.btnclear.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclear.Location = New System.Drawing.Point(8, 56)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(96, 32)
        Me.btnclear.TabIndex = 1
        Me.btnclear.Text = "Fill White"
        '
        'Label
        '
        Me.Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label.Name = "Label"
        Me.Label.Size = New System.Drawing.Size(120, 32)
        Me.Label.TabIndex = 0
        Me.Label.Text = "Drawing Options"
        '
        'pic0208
        '
        Me.pic0208.BackColor = System.Drawing.Color.White
        Me.pic0208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0208.Location = New System.Drawing.Point(192, 264)
        Me.pic0208.Name = "pic0208"
        Me.pic0208.Size = New System.Drawing.Size(32, 32)
        Me.pic0208.TabIndex = 48
        Me.pic0208.TabStop = False
        '
        'pic0308
        '
        Me.pic0308.BackColor = System.Drawing.Color.White
        Me.pic0308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0308.Location = New System.Drawing.Point(224, 264)
        Me.pic0308.Name = "pic0308"
        Me.pic0308.Size = New System.Drawing.Size(32, 32)
        Me.pic0308.TabIndex = 47
        Me.pic0308.TabStop = False
        '
        'pic0408
        '
        Me.pic0408.BackColor = System.Drawing.Color.White
        Me.pic0408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0408.Location = New System.Drawing.Point(256, 264)
        Me.pic0408.Name = "pic0408"
        Me.pic0408.Size = New System.Drawing.Size(32, 32)
        Me.pic0408.TabIndex = 46
        Me.pic0408.TabStop = False
        '
        'pic0108
        '
        Me.pic0108.BackColor = System.Drawing.Color.White
        Me.pic0108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0108.Location = New System.Drawing.Point(160, 264)
        Me.pic0108.Name = "pic0108"
        Me.pic0108.Size = New System.Drawing.Size(32, 32)
        Me.pic0108.TabIndex = 45
        Me.pic0108.TabStop = False
        '
        'pic0207
        '
        Me.pic0207.BackColor = System.Drawing.Color.White
        Me.pic0207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0207.Location = New System.Drawing.Point(192, 232)
        Me.pic0207.Name = "pic0207"
        Me.pic0207.Size = New System.Drawing.Size(32, 32)
        Me.pic0207.TabIndex = 44
        Me.pic0207.TabStop = False
        '
        'pic0307
        '
        Me.pic0307.BackColor = System.Drawing.Color.White
        Me.pic0307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0307.Location = New System.Drawing.Point(224, 232)
        Me.pic0307.Name = "pic0307"
        Me.pic0307.Size = New System.Drawing.Size(32, 32)
        Me.pic0307.TabIndex = 43
        Me.pic0307.TabStop = False
        '
        'pic0407
        '
        Me.pic0407.BackColor = System.Drawing.Color.White
        Me.pic0407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0407.Location = New System.Drawing.Point(256, 232)
        Me.pic0407.Name = "pic0407"
        Me.pic0407.Size = New System.Drawing.Size(32, 32)
        Me.pic0407.TabIndex = 42
        Me.pic0407.TabStop = False
        '
        'pic0107
        '
        Me.pic0107.BackColor = System.Drawing.Color.White
        Me.pic0107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0107.Location = New System.Drawing.Point(160, 232)
        Me.pic0107.Name = "pic0107"
        Me.pic0107.Size = New System.Drawing.Size(32, 32)
        Me.pic0107.TabIndex = 41
        Me.pic0107.TabStop = False
        '
        'pic0206
        '
        Me.pic0206.BackColor = System.Drawing.Color.White
        Me.pic0206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0206.Location = New System.Drawing.Point(192, 200)
        Me.pic0206.Name = "pic0206"
        Me.pic0206.Size = New System.Drawing.Size(32, 32)
        Me.pic0206.TabIndex = 40
        Me.pic0206.TabStop = False
        '
        'pic0306
        '
        Me.pic0306.BackColor = System.Drawing.Color.White
        Me.pic0306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0306.Location = New System.Drawing.Point(224, 200)
        Me.pic0306.Name = "pic0306"
        Me.pic0306.Size = New System.Drawing.Size(32, 32)
        Me.pic0306.TabIndex = 39
        Me.pic0306.TabStop = False
        '
        'pic0406
        '
        Me.pic0406.BackColor = System.Drawing.Color.White
        Me.pic0406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0406.Location = New System.Drawing.Point(256, 200)
        Me.pic0406.Name = "pic0406"
        Me.pic0406.Size = New System.Drawing.Size(32, 32)
        Me.pic0406.TabIndex = 38
        Me.pic0406.TabStop = False
        '
        'pic0106
        '
        Me.pic0106.BackColor = System.Drawing.Color.White
        Me.pic0106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0106.Location = New System.Drawing.Point(160, 200)
        Me.pic0106.Name = "pic0106"
        Me.pic0106.Size = New System.Drawing.Size(32, 32)
        Me.pic0106.TabIndex = 37
        Me.pic0106.TabStop = False
        '
        'pic0205
        '
        Me.pic0205.BackColor = System.Drawing.Color.White
        Me.pic0205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0205.Location = New System.Drawing.Point(192, 168)
        Me.pic0205.Name = "pic0205"
        Me.pic0205.Size = New System.Drawing.Size(32, 32)
        Me.pic0205.TabIndex = 36
        Me.pic0205.TabStop = False
        '
        'pic0305
        '
        Me.pic0305.BackColor = System.Drawing.Color.White
        Me.pic0305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0305.Location = New System.Drawing.Point(224, 168)
        Me.pic0305.Name = "pic0305"
        Me.pic0305.Size = New System.Drawing.Size(32, 32)
        Me.pic0305.TabIndex = 35
        Me.pic0305.TabStop = False
        '
        'pic0405
        '
        Me.pic0405.BackColor = System.Drawing.Color.White
        Me.pic0405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0405.Location = New System.Drawing.Point(256, 168)
        Me.pic0405.Name = "pic0405"
        Me.pic0405.Size = New System.Drawing.Size(32, 32)
        Me.pic0405.TabIndex = 34
        Me.pic0405.TabStop = False
        '
        'pic0105
        '
        Me.pic0105.BackColor = System.Drawing.Color.White
        Me.pic0105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0105.Location = New System.Drawing.Point(160, 168)
        Me.pic0105.Name = "pic0105"
        Me.pic0105.Size = New System.Drawing.Size(32, 32)
        Me.pic0105.TabIndex = 33
        Me.pic0105.TabStop = False
        '
        'pic0805
        '
        Me.pic0805.BackColor = System.Drawing.Color.White
        Me.pic0805.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0805.Location = New System.Drawing.Point(384, 168)
        Me.pic0805.Name = "pic0805"
        Me.pic0805.Size = New System.Drawing.Size(32, 32)
        Me.pic0805.TabIndex = 50
        Me.pic0805.TabStop = False
        '
        'pic0505
        '
        Me.pic0505.BackColor = System.Drawing.Color.White
        Me.pic0505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0505.Location = New System.Drawing.Point(288, 168)
        Me.pic0505.Name = "pic0505"
        Me.pic0505.Size = New System.Drawing.Size(32, 32)
        Me.pic0505.TabIndex = 49
        Me.pic0505.TabStop = False
        '
        'pic0708
        '
        Me.pic0708.BackColor = System.Drawing.Color.White
        Me.pic0708.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0708.Location = New System.Drawing.Point(352, 264)
        Me.pic0708.Name = "pic0708"
        Me.pic0708.Size = New System.Drawing.Size(32, 32)
        Me.pic0708.TabIndex = 63
        Me.pic0708.TabStop = False
        '
        'pic0608
        '
        Me.pic0608.BackColor = System.Drawing.Color.White
        Me.pic0608.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0608.Location = New System.Drawing.Point(320, 264)
        Me.pic0608.Name = "pic0608"
        Me.pic0608.Size = New System.Drawing.Size(32, 32)
        Me.pic0608.TabIndex = 64
        Me.pic0608.TabStop = False
        '
        'pic0808
        '
        Me.pic0808.BackColor = System.Drawing.Color.White
        Me.pic0808.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0808.Location = New System.Drawing.Point(384, 264)
        Me.pic0808.Name = "pic0808"
        Me.pic0808.Size = New System.Drawing.Size(32, 32)
        Me.pic0808.TabIndex = 62
        Me.pic0808.TabStop = False
        '
        'pic0508
        '
        Me.pic0508.BackColor = System.Drawing.Color.White
        Me.pic0508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0508.Location = New System.Drawing.Point(288, 264)
        Me.pic0508.Name = "pic0508"
        Me.pic0508.Size = New System.Drawing.Size(32, 32)
        Me.pic0508.TabIndex = 61
        Me.pic0508.TabStop = False
        '
        'pic0607
        '
        Me.pic0607.BackColor = System.Drawing.Color.White
        Me.pic0607.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0607.Location = New System.Drawing.Point(320, 232)
        Me.pic0607.Name = "pic0607"
        Me.pic0607.Size = New System.Drawing.Size(32, 32)
        Me.pic0607.TabIndex = 60
        Me.pic0607.TabStop = False
        '
        'pic0707
        '
        Me.pic0707.BackColor = System.Drawing.Color.White
        Me.pic0707.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0707.Location = New System.Drawing.Point(352, 232)
        Me.pic0707.Name = "pic0707"
        Me.pic0707.Size = New System.Drawing.Size(32, 32)
        Me.pic0707.TabIndex = 59
        Me.pic0707.TabStop = False
        '
        'pic0807
        '
        Me.pic0807.BackColor = System.Drawing.Color.White
        Me.pic0807.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0807.Location = New System.Drawing.Point(384, 232)
        Me.pic0807.Name = "pic0807"
        Me.pic0807.Size = New System.Drawing.Size(32, 32)
        Me.pic0807.TabIndex = 58
        Me.pic0807.TabStop = False
        '
        'pic0507
        '
        Me.pic0507.BackColor = System.Drawing.Color.White
        Me.pic0507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0507.Location = New System.Drawing.Point(288, 232)
        Me.pic0507.Name = "pic0507"
        Me.pic0507.Size = New System.Drawing.Size(32, 32)
        Me.pic0507.TabIndex = 57
        Me.pic0507.TabStop = False
        '
        'pic0606
        '
        Me.pic0606.BackColor = System.Drawing.Color.White
        Me.pic0606.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0606.Location = New System.Drawing.Point(320, 200)
        Me.pic0606.Name = "pic0606"
        Me.pic0606.Size = New System.Drawing.Size(32, 32)
        Me.pic0606.TabIndex = 56
        Me.pic0606.TabStop = False
        '
        'pic0706
        '
        Me.pic0706.BackColor = System.Drawing.Color.White
        Me.pic0706.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0706.Location = New System.Drawing.Point(352, 200)
        Me.pic0706.Name = "pic0706"
        Me.pic0706.Size = New System.Drawing.Size(32, 32)
        Me.pic0706.TabIndex = 55
        Me.pic0706.TabStop = False
        '
        'pic0806
        '
        Me.pic0806.BackColor = System.Drawing.Color.White
        Me.pic0806.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0806.Location = New System.Drawing.Point(384, 200)
        Me.pic0806.Name = "pic0806"
        Me.pic0806.Size = New System.Drawing.Size(32, 32)
        Me.pic0806.TabIndex = 54
        Me.pic0806.TabStop = False
        '
        'pic0506
        '
        Me.pic0506.BackColor = System.Drawing.Color.White
        Me.pic0506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0506.Location = New System.Drawing.Point(288, 200)
        Me.pic0506.Name = "pic0506"
        Me.pic0506.Size = New System.Drawing.Size(32, 32)
        Me.pic0506.TabIndex = 53
        Me.pic0506.TabStop = False
        '
        'pic0605
        '
        Me.pic0605.BackColor = System.Drawing.Color.White
        Me.pic0605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0605.Location = New System.Drawing.Point(320, 168)
        Me.pic0605.Name = "pic0605"
        Me.pic0605.Size = New System.Drawing.Size(32, 32)
        Me.pic0605.TabIndex = 52
        Me.pic0605.TabStop = False
        '
        'pic0705
        '
        Me.pic0705.BackColor = System.Drawing.Color.White
        Me.pic0705.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0705.Location = New System.Drawing.Point(352, 168)
        Me.pic0705.Name = "pic0705"
        Me.pic0705.Size = New System.Drawing.Size(32, 32)
        Me.pic0705.TabIndex = 51
        Me.pic0705.TabStop = False
        '
        'pic0204
        '
        Me.pic0204.BackColor = System.Drawing.Color.White
        Me.pic0204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0204.Location = New System.Drawing.Point(192, 136)
        Me.pic0204.Name = "pic0204"
        Me.pic0204.Size = New System.Drawing.Size(32, 32)
        Me.pic0204.TabIndex = 16
        Me.pic0204.TabStop = False
        '
        'pic0304
        '
        Me.pic0304.BackColor = System.Drawing.Color.White
        Me.pic0304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0304.Location = New System.Drawing.Point(224, 136)
        Me.pic0304.Name = "pic0304"
        Me.pic0304.Size = New System.Drawing.Size(32, 32)
        Me.pic0304.TabIndex = 15
        Me.pic0304.TabStop = False
        '
        'pic0404
        '
        Me.pic0404.BackColor = System.Drawing.Color.White
        Me.pic0404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0404.Location = New System.Drawing.Point(256, 136)
        Me.pic0404.Name = "pic0404"
        Me.pic0404.Size = New System.Drawing.Size(32, 32)
        Me.pic0404.TabIndex = 14
        Me.pic0404.TabStop = False
        '
        'pic0104
        '
        Me.pic0104.BackColor = System.Drawing.Color.White
        Me.pic0104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0104.Location = New System.Drawing.Point(160, 136)
        Me.pic0104.Name = "pic0104"
        Me.pic0104.Size = New System.Drawing.Size(32, 32)
        Me.pic0104.TabIndex = 13
        Me.pic0104.TabStop = False
        '
        'pic0203
        '
        Me.pic0203.BackColor = System.Drawing.Color.White
        Me.pic0203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0203.Location = New System.Drawing.Point(192, 104)
        Me.pic0203.Name = "pic0203"
        Me.pic0203.Size = New System.Drawing.Size(32, 32)
        Me.pic0203.TabIndex = 12
        Me.pic0203.TabStop = False
        '
        'pic0303
        '
        Me.pic0303.BackColor = System.Drawing.Color.White
        Me.pic0303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0303.Location = New System.Drawing.Point(224, 104)
        Me.pic0303.Name = "pic0303"
        Me.pic0303.Size = New System.Drawing.Size(32, 32)
        Me.pic0303.TabIndex = 11
        Me.pic0303.TabStop = False
        '
        'pic0403
        '
        Me.pic0403.BackColor = System.Drawing.Color.White
        Me.pic0403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0403.Location = New System.Drawing.Point(256, 104)
        Me.pic0403.Name = "pic0403"
        Me.pic0403.Size = New System.Drawing.Size(32, 32)
        Me.pic0403.TabIndex = 10
        Me.pic0403.TabStop = False
        '
        'pic0103
        '
        Me.pic0103.BackColor = System.Drawing.Color.White
        Me.pic0103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0103.Location = New System.Drawing.Point(160, 104)
        Me.pic0103.Name = "pic0103"
        Me.pic0103.Size = New System.Drawing.Size(32, 32)
        Me.pic0103.TabIndex = 9
        Me.pic0103.TabStop = False
        '
        'pic0202
        '
        Me.pic0202.BackColor = System.Drawing.Color.White
        Me.pic0202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0202.Location = New System.Drawing.Point(192, 72)
        Me.pic0202.Name = "pic0202"
        Me.pic0202.Size = New System.Drawing.Size(32, 32)
        Me.pic0202.TabIndex = 8
        Me.pic0202.TabStop = False
        '
        'pic0302
        '
        Me.pic0302.BackColor = System.Drawing.Color.White
        Me.pic0302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0302.Location = New System.Drawing.Point(224, 72)
        Me.pic0302.Name = "pic0302"
        Me.pic0302.Size = New System.Drawing.Size(32, 32)
        Me.pic0302.TabIndex = 7
        Me.pic0302.TabStop = False
        '
        'pic0402
        '
        Me.pic0402.BackColor = System.Drawing.Color.White
        Me.pic0402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0402.Location = New System.Drawing.Point(256, 72)
        Me.pic0402.Name = "pic0402"
        Me.pic0402.Size = New System.Drawing.Size(32, 32)
        Me.pic0402.TabIndex = 6
        Me.pic0402.TabStop = False
        '
        'pic0102
        '
        Me.pic0102.BackColor = System.Drawing.Color.White
        Me.pic0102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0102.Location = New System.Drawing.Point(160, 72)
        Me.pic0102.Name = "pic0102"
        Me.pic0102.Size = New System.Drawing.Size(32, 32)
        Me.pic0102.TabIndex = 5
        Me.pic0102.TabStop = False
        '
        'pic0201
        '
        Me.pic0201.BackColor = System.Drawing.Color.White
        Me.pic0201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0201.Location = New System.Drawing.Point(192, 40)
        Me.pic0201.Name = "pic0201"
        Me.pic0201.Size = New System.Drawing.Size(32, 32)
        Me.pic0201.TabIndex = 4
        Me.pic0201.TabStop = False
        '
        'pic0301
        '
        Me.pic0301.BackColor = System.Drawing.Color.White
        Me.pic0301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0301.Location = New System.Drawing.Point(224, 40)
        Me.pic0301.Name = "pic0301"
        Me.pic0301.Size = New System.Drawing.Size(32, 32)
        Me.pic0301.TabIndex = 3
        Me.pic0301.TabStop = False
        '
        'pic0401
        '
        Me.pic0401.BackColor = System.Drawing.Color.White
        Me.pic0401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0401.Location = New System.Drawing.Point(256, 40)
        Me.pic0401.Name = "pic0401"
        Me.pic0401.Size = New System.Drawing.Size(32, 32)
        Me.pic0401.TabIndex = 2
        Me.pic0401.TabStop = False
        '
        'pic0101
        '
        Me.pic0101.BackColor = System.Drawing.Color.White
        Me.pic0101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0101.Location = New System.Drawing.Point(160, 40)
        Me.pic0101.Name = "pic0101"
        Me.pic0101.Size = New System.Drawing.Size(32, 32)
        Me.pic0101.TabIndex = 1
        Me.pic0101.TabStop = False
        '
        'pic0801
        '
        Me.pic0801.BackColor = System.Drawing.Color.White
        Me.pic0801.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0801.Location = New System.Drawing.Point(384, 40)
        Me.pic0801.Name = "pic0801"
        Me.pic0801.Size = New System.Drawing.Size(32, 32)
        Me.pic0801.TabIndex = 18
        Me.pic0801.TabStop = False
        '
        'pic0501
        '
        Me.pic0501.BackColor = System.Drawing.Color.White
        Me.pic0501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0501.Location = New System.Drawing.Point(288, 40)
        Me.pic0501.Name = "pic0501"
        Me.pic0501.Size = New System.Drawing.Size(32, 32)
        Me.pic0501.TabIndex = 17
        Me.pic0501.TabStop = False
        '
        'pic0704
        '
        Me.pic0704.BackColor = System.Drawing.Color.White
        Me.pic0704.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0704.Location = New System.Drawing.Point(352, 136)
        Me.pic0704.Name = "pic0704"
        Me.pic0704.Size = New System.Drawing.Size(32, 32)
        Me.pic0704.TabIndex = 31
        Me.pic0704.TabStop = False
        '
        'pic0604
        '
        Me.pic0604.BackColor = System.Drawing.Color.White
        Me.pic0604.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0604.Location = New System.Drawing.Point(320, 136)
        Me.pic0604.Name = "pic0604"
        Me.pic0604.Size = New System.Drawing.Size(32, 32)
        Me.pic0604.TabIndex = 32
        Me.pic0604.TabStop = False
        '
        'pic0804
        '
        Me.pic0804.BackColor = System.Drawing.Color.White
        Me.pic0804.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0804.Location = New System.Drawing.Point(384, 136)
        Me.pic0804.Name = "pic0804"
        Me.pic0804.Size = New System.Drawing.Size(32, 32)
        Me.pic0804.TabIndex = 30
        Me.pic0804.TabStop = False
        '
        'pic0504
        '
        Me.pic0504.BackColor = System.Drawing.Color.White
        Me.pic0504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0504.Location = New System.Drawing.Point(288, 136)
        Me.pic0504.Name = "pic0504"
        Me.pic0504.Size = New System.Drawing.Size(32, 32)
        Me.pic0504.TabIndex = 29
        Me.pic0504.TabStop = False
        '
        'pic0603
        '
        Me.pic0603.BackColor = System.Drawing.Color.White
        Me.pic0603.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0603.Location = New System.Drawing.Point(320, 104)
        Me.pic0603.Name = "pic0603"
        Me.pic0603.Size = New System.Drawing.Size(32, 32)
        Me.pic0603.TabIndex = 28
        Me.pic0603.TabStop = False
        '
        'pic0703
        '
        Me.pic0703.BackColor = System.Drawing.Color.White
        Me.pic0703.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0703.Location = New System.Drawing.Point(352, 104)
        Me.pic0703.Name = "pic0703"
        Me.pic0703.Size = New System.Drawing.Size(32, 32)
        Me.pic0703.TabIndex = 27
        Me.pic0703.TabStop = False
        '
        'pic0803
        '
        Me.pic0803.BackColor = System.Drawing.Color.White
        Me.pic0803.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0803.Location = New System.Drawing.Point(384, 104)
        Me.pic0803.Name = "pic0803"
        Me.pic0803.Size = New System.Drawing.Size(32, 32)
        Me.pic0803.TabIndex = 26
        Me.pic0803.TabStop = False
        '
        'pic0503
        '
        Me.pic0503.BackColor = System.Drawing.Color.White
        Me.pic0503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0503.Location = New System.Drawing.Point(288, 104)
        Me.pic0503.Name = "pic0503"
        Me.pic0503.Size = New System.Drawing.Size(32, 32)
        Me.pic0503.TabIndex = 25
        Me.pic0503.TabStop = False
        '
        'pic0602
        '
        Me.pic0602.BackColor = System.Drawing.Color.White
        Me.pic0602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0602.Location = New System.Drawing.Point(320, 72)
        Me.pic0602.Name = "pic0602"
        Me.pic0602.Size = New System.Drawing.Size(32, 32)
        Me.pic0602.TabIndex = 24
        Me.pic0602.TabStop = False
        '
        'pic0702
        '
        Me.pic0702.BackColor = System.Drawing.Color.White
        Me.pic0702.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0702.Location = New System.Drawing.Point(352, 72)
        Me.pic0702.Name = "pic0702"
        Me.pic0702.Size = New System.Drawing.Size(32, 32)
        Me.pic0702.TabIndex = 23
        Me.pic0702.TabStop = False
        '
        'pic0802
        '
        Me.pic0802.BackColor = System.Drawing.Color.White
        Me.pic0802.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0802.Location = New System.Drawing.Point(384, 72)
        Me.pic0802.Name = "pic0802"
        Me.pic0802.Size = New System.Drawing.Size(32, 32)
        Me.pic0802.TabIndex = 22
        Me.pic0802.TabStop = False
        '
        'pic0502
        '
        Me.pic0502.BackColor = System.Drawing.Color.White
        Me.pic0502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0502.Location = New System.Drawing.Point(288, 72)
        Me.pic0502.Name = "pic0502"
        Me.pic0502.Size = New System.Drawing.Size(32, 32)
        Me.pic0502.TabIndex = 21
        Me.pic0502.TabStop = False
        '
        'pic0601
        '
        Me.pic0601.BackColor = System.Drawing.Color.White
        Me.pic0601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0601.Location = New System.Drawing.Point(320, 40)
        Me.pic0601.Name = "pic0601"
        Me.pic0601.Size = New System.Drawing.Size(32, 32)
        Me.pic0601.TabIndex = 20
        Me.pic0601.TabStop = False
        '
        'pic0701
        '
        Me.pic0701.BackColor = System.Drawing.Color.White
        Me.pic0701.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic0701.Location = New System.Drawing.Point(352, 40)
        Me.pic0701.Name = "pic0701"
        Me.pic0701.Size = New System.Drawing.Size(32, 32)
        Me.pic0701.TabIndex = 19
        Me.pic0701.TabStop = False
        '
        'binarytextbox
        '
        Me.binarytextbox.Location = New System.Drawing.Point(152, 336)
        Me.binarytextbox.Name = "binarytextbox"
        Me.binarytextbox.ReadOnly = True
        Me.binarytextbox.Size = New System.Drawing.Size(96, 128)
        Me.binarytextbox.TabIndex = 66
        Me.binarytextbox.Text = ""
        '
        'btnpreview
        '
        Me.btnpreview.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btnpreview.Location = New System.Drawing.Point(328, 456)
        Me.btnpreview.Name = "btnpreview"
        Me.btnpreview.Size = New System.Drawing.Size(88, 32)
        Me.btnpreview.TabIndex = 6
        Me.btnpreview.Text = "Preview"
        '
        'SaveAs
        '
        Me.SaveAs.DefaultExt = "z80"
        Me.SaveAs.FileName = "doc1"
        Me.SaveAs.Filter = "z80 Instruction Code|*.z80|Assembly|*.asm|Text File|*.txt|All Files" & _
            "|*.*"
        Me.SaveAs.Title = "Save As"
        '
        'SpriteWindow
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(464, 502)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel2})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SpriteWindow"
        Me.Text = "Sprite  "
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
