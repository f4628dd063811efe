<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label_MyComp = New System.Windows.Forms.Label
        Me.Label_RecyclePin = New System.Windows.Forms.Label
        Me.Label_Internet = New System.Windows.Forms.Label
        Me.Label_Maximo = New System.Windows.Forms.Label
        Me.Label_Outlook = New System.Windows.Forms.Label
        Me.Label_Calc = New System.Windows.Forms.Label
        Me.Label_Paint = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Photo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox_RecyclePin2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_MediaPlayer2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Outlook2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Explorer2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_MyComp2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_RecyclePin1 = New System.Windows.Forms.PictureBox
        Me.PictureBox_MediaPlayer1 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Outlook1 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Explorer1 = New System.Windows.Forms.PictureBox
        Me.PictureBox_MyComp1 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Access = New System.Windows.Forms.PictureBox
        Me.PictureBox_Power = New System.Windows.Forms.PictureBox
        Me.PictureBox_Excel = New System.Windows.Forms.PictureBox
        Me.PictureBox_Word = New System.Windows.Forms.PictureBox
        Me.PictureBox_Photo = New System.Windows.Forms.PictureBox
        Me.PictureBox_Paint = New System.Windows.Forms.PictureBox
        Me.PictureBox_Calc = New System.Windows.Forms.PictureBox
        Me.PictureBox_Outlook = New System.Windows.Forms.PictureBox
        Me.PictureBox_Maximo = New System.Windows.Forms.PictureBox
        Me.PictureBox_Internet = New System.Windows.Forms.PictureBox
        Me.PictureBox_RecyclePin = New System.Windows.Forms.PictureBox
        Me.PictureBox_MyComp = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.PictureBox_RecyclePin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_MediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Outlook2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Explorer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_MyComp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_RecyclePin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_MediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Outlook1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Explorer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_MyComp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Access, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Power, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Excel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Word, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Photo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Paint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Calc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Outlook, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Maximo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Internet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_RecyclePin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_MyComp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_MyComp
        '
        Me.Label_MyComp.AutoSize = True
        Me.Label_MyComp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_MyComp.ForeColor = System.Drawing.Color.Black
        Me.Label_MyComp.Location = New System.Drawing.Point(48, 138)
        Me.Label_MyComp.Name = "Label_MyComp"
        Me.Label_MyComp.Size = New System.Drawing.Size(71, 13)
        Me.Label_MyComp.TabIndex = 1
        Me.Label_MyComp.Text = "My Computer"
        '
        'Label_RecyclePin
        '
        Me.Label_RecyclePin.AutoSize = True
        Me.Label_RecyclePin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_RecyclePin.Location = New System.Drawing.Point(48, 277)
        Me.Label_RecyclePin.Name = "Label_RecyclePin"
        Me.Label_RecyclePin.Size = New System.Drawing.Size(61, 13)
        Me.Label_RecyclePin.TabIndex = 3
        Me.Label_RecyclePin.Text = "Recycle Pin"
        '
        'Label_Internet
        '
        Me.Label_Internet.AutoSize = True
        Me.Label_Internet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Internet.Location = New System.Drawing.Point(48, 398)
        Me.Label_Internet.Name = "Label_Internet"
        Me.Label_Internet.Size = New System.Drawing.Size(47, 13)
        Me.Label_Internet.TabIndex = 5
        Me.Label_Internet.Text = "Internet"
        '
        'Label_Maximo
        '
        Me.Label_Maximo.AutoSize = True
        Me.Label_Maximo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Maximo.Location = New System.Drawing.Point(48, 516)
        Me.Label_Maximo.Name = "Label_Maximo"
        Me.Label_Maximo.Size = New System.Drawing.Size(43, 13)
        Me.Label_Maximo.TabIndex = 7
        Me.Label_Maximo.Text = "Maximo"
        '
        'Label_Outlook
        '
        Me.Label_Outlook.AutoSize = True
        Me.Label_Outlook.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Outlook.Location = New System.Drawing.Point(211, 399)
        Me.Label_Outlook.Name = "Label_Outlook"
        Me.Label_Outlook.Size = New System.Drawing.Size(44, 13)
        Me.Label_Outlook.TabIndex = 9
        Me.Label_Outlook.Text = "Outlook"
        '
        'Label_Calc
        '
        Me.Label_Calc.AutoSize = True
        Me.Label_Calc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Calc.Location = New System.Drawing.Point(200, 515)
        Me.Label_Calc.Name = "Label_Calc"
        Me.Label_Calc.Size = New System.Drawing.Size(55, 13)
        Me.Label_Calc.TabIndex = 11
        Me.Label_Calc.Text = "Calculator"
        '
        'Label_Paint
        '
        Me.Label_Paint.AutoSize = True
        Me.Label_Paint.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Paint.Location = New System.Drawing.Point(64, 645)
        Me.Label_Paint.Name = "Label_Paint"
        Me.Label_Paint.Size = New System.Drawing.Size(31, 13)
        Me.Label_Paint.TabIndex = 13
        Me.Label_Paint.Text = "Paint"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label_Photo
        '
        Me.Label_Photo.AutoSize = True
        Me.Label_Photo.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Photo.Location = New System.Drawing.Point(382, 358)
        Me.Label_Photo.Name = "Label_Photo"
        Me.Label_Photo.Size = New System.Drawing.Size(0, 25)
        Me.Label_Photo.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(496, 358)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 25)
        Me.Label1.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(594, 358)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 25)
        Me.Label2.TabIndex = 27
        '
        'PictureBox_RecyclePin2
        '
        Me.PictureBox_RecyclePin2.Image = Global.MyDeskTop.My.Resources.Resources.Recyclepin
        Me.PictureBox_RecyclePin2.Location = New System.Drawing.Point(640, 428)
        Me.PictureBox_RecyclePin2.Name = "PictureBox_RecyclePin2"
        Me.PictureBox_RecyclePin2.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_RecyclePin2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_RecyclePin2.TabIndex = 31
        Me.PictureBox_RecyclePin2.TabStop = False
        '
        'PictureBox_MediaPlayer2
        '
        Me.PictureBox_MediaPlayer2.Image = Global.MyDeskTop.My.Resources.Resources.Media_Player
        Me.PictureBox_MediaPlayer2.Location = New System.Drawing.Point(640, 343)
        Me.PictureBox_MediaPlayer2.Name = "PictureBox_MediaPlayer2"
        Me.PictureBox_MediaPlayer2.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_MediaPlayer2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_MediaPlayer2.TabIndex = 30
        Me.PictureBox_MediaPlayer2.TabStop = False
        '
        'PictureBox_Outlook2
        '
        Me.PictureBox_Outlook2.Image = Global.MyDeskTop.My.Resources.Resources.Outlook1
        Me.PictureBox_Outlook2.Location = New System.Drawing.Point(640, 185)
        Me.PictureBox_Outlook2.Name = "PictureBox_Outlook2"
        Me.PictureBox_Outlook2.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_Outlook2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Outlook2.TabIndex = 29
        Me.PictureBox_Outlook2.TabStop = False
        '
        'PictureBox_Explorer2
        '
        Me.PictureBox_Explorer2.Image = Global.MyDeskTop.My.Resources.Resources.Explorer
        Me.PictureBox_Explorer2.Location = New System.Drawing.Point(640, 111)
        Me.PictureBox_Explorer2.Name = "PictureBox_Explorer2"
        Me.PictureBox_Explorer2.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_Explorer2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Explorer2.TabIndex = 28
        Me.PictureBox_Explorer2.TabStop = False
        '
        'PictureBox_MyComp2
        '
        Me.PictureBox_MyComp2.Image = Global.MyDeskTop.My.Resources.Resources.My_computer1
        Me.PictureBox_MyComp2.Location = New System.Drawing.Point(640, 265)
        Me.PictureBox_MyComp2.Name = "PictureBox_MyComp2"
        Me.PictureBox_MyComp2.Size = New System.Drawing.Size(36, 38)
        Me.PictureBox_MyComp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_MyComp2.TabIndex = 26
        Me.PictureBox_MyComp2.TabStop = False
        '
        'PictureBox_RecyclePin1
        '
        Me.PictureBox_RecyclePin1.Image = Global.MyDeskTop.My.Resources.Resources.Recyclepin
        Me.PictureBox_RecyclePin1.Location = New System.Drawing.Point(542, 428)
        Me.PictureBox_RecyclePin1.Name = "PictureBox_RecyclePin1"
        Me.PictureBox_RecyclePin1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_RecyclePin1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_RecyclePin1.TabIndex = 25
        Me.PictureBox_RecyclePin1.TabStop = False
        '
        'PictureBox_MediaPlayer1
        '
        Me.PictureBox_MediaPlayer1.Image = Global.MyDeskTop.My.Resources.Resources.Media_Player
        Me.PictureBox_MediaPlayer1.Location = New System.Drawing.Point(542, 343)
        Me.PictureBox_MediaPlayer1.Name = "PictureBox_MediaPlayer1"
        Me.PictureBox_MediaPlayer1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_MediaPlayer1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_MediaPlayer1.TabIndex = 24
        Me.PictureBox_MediaPlayer1.TabStop = False
        '
        'PictureBox_Outlook1
        '
        Me.PictureBox_Outlook1.Image = Global.MyDeskTop.My.Resources.Resources.Outlook1
        Me.PictureBox_Outlook1.Location = New System.Drawing.Point(542, 185)
        Me.PictureBox_Outlook1.Name = "PictureBox_Outlook1"
        Me.PictureBox_Outlook1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_Outlook1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Outlook1.TabIndex = 23
        Me.PictureBox_Outlook1.TabStop = False
        '
        'PictureBox_Explorer1
        '
        Me.PictureBox_Explorer1.Image = Global.MyDeskTop.My.Resources.Resources.Explorer
        Me.PictureBox_Explorer1.Location = New System.Drawing.Point(542, 111)
        Me.PictureBox_Explorer1.Name = "PictureBox_Explorer1"
        Me.PictureBox_Explorer1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_Explorer1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Explorer1.TabIndex = 22
        Me.PictureBox_Explorer1.TabStop = False
        '
        'PictureBox_MyComp1
        '
        Me.PictureBox_MyComp1.Image = Global.MyDeskTop.My.Resources.Resources.My_computer1
        Me.PictureBox_MyComp1.Location = New System.Drawing.Point(542, 265)
        Me.PictureBox_MyComp1.Name = "PictureBox_MyComp1"
        Me.PictureBox_MyComp1.Size = New System.Drawing.Size(36, 38)
        Me.PictureBox_MyComp1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_MyComp1.TabIndex = 20
        Me.PictureBox_MyComp1.TabStop = False
        '
        'PictureBox_Access
        '
        Me.PictureBox_Access.Image = Global.MyDeskTop.My.Resources.Resources.access
        Me.PictureBox_Access.Location = New System.Drawing.Point(428, 428)
        Me.PictureBox_Access.Name = "PictureBox_Access"
        Me.PictureBox_Access.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_Access.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Access.TabIndex = 19
        Me.PictureBox_Access.TabStop = False
        '
        'PictureBox_Power
        '
        Me.PictureBox_Power.Image = Global.MyDeskTop.My.Resources.Resources.powerpoint
        Me.PictureBox_Power.Location = New System.Drawing.Point(428, 343)
        Me.PictureBox_Power.Name = "PictureBox_Power"
        Me.PictureBox_Power.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_Power.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Power.TabIndex = 18
        Me.PictureBox_Power.TabStop = False
        '
        'PictureBox_Excel
        '
        Me.PictureBox_Excel.Image = Global.MyDeskTop.My.Resources.Resources.Ecxel
        Me.PictureBox_Excel.Location = New System.Drawing.Point(428, 185)
        Me.PictureBox_Excel.Name = "PictureBox_Excel"
        Me.PictureBox_Excel.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_Excel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Excel.TabIndex = 17
        Me.PictureBox_Excel.TabStop = False
        '
        'PictureBox_Word
        '
        Me.PictureBox_Word.Image = Global.MyDeskTop.My.Resources.Resources.Word2010
        Me.PictureBox_Word.Location = New System.Drawing.Point(428, 111)
        Me.PictureBox_Word.Name = "PictureBox_Word"
        Me.PictureBox_Word.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_Word.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Word.TabIndex = 16
        Me.PictureBox_Word.TabStop = False
        '
        'PictureBox_Photo
        '
        Me.PictureBox_Photo.Image = Global.MyDeskTop.My.Resources.Resources.CV_photo
        Me.PictureBox_Photo.Location = New System.Drawing.Point(428, 265)
        Me.PictureBox_Photo.Name = "PictureBox_Photo"
        Me.PictureBox_Photo.Size = New System.Drawing.Size(36, 38)
        Me.PictureBox_Photo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Photo.TabIndex = 14
        Me.PictureBox_Photo.TabStop = False
        '
        'PictureBox_Paint
        '
        Me.PictureBox_Paint.Image = Global.MyDeskTop.My.Resources.Resources.Paint
        Me.PictureBox_Paint.Location = New System.Drawing.Point(30, 553)
        Me.PictureBox_Paint.Name = "PictureBox_Paint"
        Me.PictureBox_Paint.Size = New System.Drawing.Size(98, 89)
        Me.PictureBox_Paint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Paint.TabIndex = 12
        Me.PictureBox_Paint.TabStop = False
        '
        'PictureBox_Calc
        '
        Me.PictureBox_Calc.Image = Global.MyDeskTop.My.Resources.Resources.Calculator
        Me.PictureBox_Calc.Location = New System.Drawing.Point(183, 432)
        Me.PictureBox_Calc.Name = "PictureBox_Calc"
        Me.PictureBox_Calc.Size = New System.Drawing.Size(103, 80)
        Me.PictureBox_Calc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Calc.TabIndex = 10
        Me.PictureBox_Calc.TabStop = False
        '
        'PictureBox_Outlook
        '
        Me.PictureBox_Outlook.Image = Global.MyDeskTop.My.Resources.Resources.Outlook
        Me.PictureBox_Outlook.Location = New System.Drawing.Point(199, 320)
        Me.PictureBox_Outlook.Name = "PictureBox_Outlook"
        Me.PictureBox_Outlook.Size = New System.Drawing.Size(88, 74)
        Me.PictureBox_Outlook.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Outlook.TabIndex = 8
        Me.PictureBox_Outlook.TabStop = False
        '
        'PictureBox_Maximo
        '
        Me.PictureBox_Maximo.Image = Global.MyDeskTop.My.Resources.Resources.Maximo1
        Me.PictureBox_Maximo.Location = New System.Drawing.Point(29, 428)
        Me.PictureBox_Maximo.Name = "PictureBox_Maximo"
        Me.PictureBox_Maximo.Size = New System.Drawing.Size(100, 85)
        Me.PictureBox_Maximo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Maximo.TabIndex = 6
        Me.PictureBox_Maximo.TabStop = False
        '
        'PictureBox_Internet
        '
        Me.PictureBox_Internet.Image = Global.MyDeskTop.My.Resources.Resources.www_internet
        Me.PictureBox_Internet.Location = New System.Drawing.Point(29, 320)
        Me.PictureBox_Internet.Name = "PictureBox_Internet"
        Me.PictureBox_Internet.Size = New System.Drawing.Size(89, 75)
        Me.PictureBox_Internet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Internet.TabIndex = 4
        Me.PictureBox_Internet.TabStop = False
        '
        'PictureBox_RecyclePin
        '
        Me.PictureBox_RecyclePin.Image = Global.MyDeskTop.My.Resources.Resources.Recycle_Pin
        Me.PictureBox_RecyclePin.Location = New System.Drawing.Point(37, 196)
        Me.PictureBox_RecyclePin.Name = "PictureBox_RecyclePin"
        Me.PictureBox_RecyclePin.Size = New System.Drawing.Size(82, 78)
        Me.PictureBox_RecyclePin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_RecyclePin.TabIndex = 2
        Me.PictureBox_RecyclePin.TabStop = False
        '
        'PictureBox_MyComp
        '
        Me.PictureBox_MyComp.Image = Global.MyDeskTop.My.Resources.Resources.My_computer
        Me.PictureBox_MyComp.Location = New System.Drawing.Point(23, 21)
        Me.PictureBox_MyComp.Name = "PictureBox_MyComp"
        Me.PictureBox_MyComp.Size = New System.Drawing.Size(123, 114)
        Me.PictureBox_MyComp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_MyComp.TabIndex = 0
        Me.PictureBox_MyComp.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(834, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 33)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Hide/Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(153, 70)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 986)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox_RecyclePin2)
        Me.Controls.Add(Me.PictureBox_MediaPlayer2)
        Me.Controls.Add(Me.PictureBox_Outlook2)
        Me.Controls.Add(Me.PictureBox_Explorer2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox_MyComp2)
        Me.Controls.Add(Me.PictureBox_RecyclePin1)
        Me.Controls.Add(Me.PictureBox_MediaPlayer1)
        Me.Controls.Add(Me.PictureBox_Outlook1)
        Me.Controls.Add(Me.PictureBox_Explorer1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox_MyComp1)
        Me.Controls.Add(Me.PictureBox_Access)
        Me.Controls.Add(Me.PictureBox_Power)
        Me.Controls.Add(Me.PictureBox_Excel)
        Me.Controls.Add(Me.PictureBox_Word)
        Me.Controls.Add(Me.Label_Photo)
        Me.Controls.Add(Me.PictureBox_Photo)
        Me.Controls.Add(Me.Label_Paint)
        Me.Controls.Add(Me.PictureBox_Paint)
        Me.Controls.Add(Me.Label_Calc)
        Me.Controls.Add(Me.PictureBox_Calc)
        Me.Controls.Add(Me.Label_Outlook)
        Me.Controls.Add(Me.PictureBox_Outlook)
        Me.Controls.Add(Me.Label_Maximo)
        Me.Controls.Add(Me.PictureBox_Maximo)
        Me.Controls.Add(Me.Label_Internet)
        Me.Controls.Add(Me.PictureBox_Internet)
        Me.Controls.Add(Me.Label_RecyclePin)
        Me.Controls.Add(Me.PictureBox_RecyclePin)
        Me.Controls.Add(Me.Label_MyComp)
        Me.Controls.Add(Me.PictureBox_MyComp)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.PictureBox_RecyclePin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_MediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Outlook2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Explorer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_MyComp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_RecyclePin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_MediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Outlook1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Explorer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_MyComp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Access, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Power, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Excel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Word, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Photo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Paint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Calc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Outlook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Maximo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Internet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_RecyclePin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_MyComp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox_MyComp As System.Windows.Forms.PictureBox
    Friend WithEvents Label_MyComp As System.Windows.Forms.Label
    Friend WithEvents PictureBox_RecyclePin As System.Windows.Forms.PictureBox
    Friend WithEvents Label_RecyclePin As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Internet As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Internet As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Maximo As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Maximo As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Outlook As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Outlook As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Calc As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Calc As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Paint As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Paint As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Photo As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label_Photo As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Word As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Excel As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Power As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Access As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_RecyclePin1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_MediaPlayer1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Outlook1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Explorer1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_MyComp1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_RecyclePin2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_MediaPlayer2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Outlook2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Explorer2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_MyComp2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
