<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.BtnOpen = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.BtnRndSeq = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnMasterReset = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.BarreHaut = New System.Windows.Forms.Label()
        Me.BtnMinimize = New System.Windows.Forms.Button()
        Me.BtnEnd = New System.Windows.Forms.Button()
        Me.D8 = New Digital.digit()
        Me.D7 = New Digital.digit()
        Me.D6 = New Digital.digit()
        Me.D5 = New Digital.digit()
        Me.D4 = New Digital.digit()
        Me.D3 = New Digital.digit()
        Me.D2 = New Digital.digit()
        Me.D1 = New Digital.digit()
        Me.Button6 = New System.Windows.Forms.Button()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(519, 325)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(298, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 150
        '
        'BtnSave
        '
        Me.BtnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.BtnSave.FlatAppearance.BorderSize = 0
        Me.BtnSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.BtnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.BtnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSave.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.ForeColor = System.Drawing.Color.Gainsboro
        Me.BtnSave.Location = New System.Drawing.Point(121, 589)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(100, 31)
        Me.BtnSave.TabIndex = 46
        Me.BtnSave.Text = "&Save (S)"
        Me.BtnSave.UseVisualStyleBackColor = False
        '
        'BtnOpen
        '
        Me.BtnOpen.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.BtnOpen.FlatAppearance.BorderSize = 0
        Me.BtnOpen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.BtnOpen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.BtnOpen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOpen.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOpen.ForeColor = System.Drawing.Color.Gainsboro
        Me.BtnOpen.Location = New System.Drawing.Point(121, 552)
        Me.BtnOpen.Name = "BtnOpen"
        Me.BtnOpen.Size = New System.Drawing.Size(100, 31)
        Me.BtnOpen.TabIndex = 45
        Me.BtnOpen.Text = "&Open (O)"
        Me.BtnOpen.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Gainsboro
        Me.Button5.Location = New System.Drawing.Point(444, 589)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(146, 31)
        Me.Button5.TabIndex = 44
        Me.Button5.Text = "Copy &To clipboard (T)"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label11.Location = New System.Drawing.Point(321, 335)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 17)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "Interval (ms)"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NumericUpDown1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.NumericUpDown1.Location = New System.Drawing.Point(189, 283)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(53, 29)
        Me.NumericUpDown1.TabIndex = 42
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'BtnRndSeq
        '
        Me.BtnRndSeq.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.BtnRndSeq.FlatAppearance.BorderSize = 0
        Me.BtnRndSeq.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.BtnRndSeq.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.BtnRndSeq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRndSeq.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRndSeq.ForeColor = System.Drawing.Color.Gainsboro
        Me.BtnRndSeq.Location = New System.Drawing.Point(9, 282)
        Me.BtnRndSeq.Name = "BtnRndSeq"
        Me.BtnRndSeq.Size = New System.Drawing.Size(174, 31)
        Me.BtnRndSeq.TabIndex = 41
        Me.BtnRndSeq.Text = "&Random sequence (R)"
        Me.BtnRndSeq.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Gainsboro
        Me.Button4.Location = New System.Drawing.Point(227, 589)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(211, 31)
        Me.Button4.TabIndex = 39
        Me.Button4.Text = "&Generate Arduino  sketch (G)"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(245, 325)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 32)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "100"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(9, 325)
        Me.HScrollBar1.Maximum = 4009
        Me.HScrollBar1.Minimum = 10
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(233, 32)
        Me.HScrollBar1.TabIndex = 37
        Me.HScrollBar1.Value = 100
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Gainsboro
        Me.Button3.Location = New System.Drawing.Point(9, 589)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 31)
        Me.Button3.TabIndex = 36
        Me.Button3.Text = "&Clear (C)"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Enabled = False
        Me.ListBox1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Black
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(9, 461)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(212, 85)
        Me.ListBox1.TabIndex = 35
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Gainsboro
        Me.Button2.Location = New System.Drawing.Point(9, 552)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 31)
        Me.Button2.TabIndex = 34
        Me.Button2.Text = "&Play (P)"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Gainsboro
        Me.Button1.Location = New System.Drawing.Point(9, 243)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(808, 31)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "&Insert (I)"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(227, 461)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(588, 122)
        Me.TextBox1.TabIndex = 47
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Fichier Pattern|*.tpc"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Fichier Pattern|*.tpc"
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.ForeColor = System.Drawing.Color.Black
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 17
        Me.ListBox2.Location = New System.Drawing.Point(9, 366)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.ScrollAlwaysVisible = True
        Me.ListBox2.Size = New System.Drawing.Size(808, 85)
        Me.ListBox2.TabIndex = 48
        '
        'Timer2
        '
        '
        'BtnMasterReset
        '
        Me.BtnMasterReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.BtnMasterReset.FlatAppearance.BorderSize = 0
        Me.BtnMasterReset.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.BtnMasterReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.BtnMasterReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMasterReset.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMasterReset.ForeColor = System.Drawing.Color.Gainsboro
        Me.BtnMasterReset.Location = New System.Drawing.Point(687, 282)
        Me.BtnMasterReset.Name = "BtnMasterReset"
        Me.BtnMasterReset.Size = New System.Drawing.Size(130, 31)
        Me.BtnMasterReset.TabIndex = 50
        Me.BtnMasterReset.Text = "&Master Reset (M)"
        Me.BtnMasterReset.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatAppearance.BorderSize = 0
        Me.RadioButton1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.RadioButton1.ForeColor = System.Drawing.Color.Gainsboro
        Me.RadioButton1.Location = New System.Drawing.Point(324, 286)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(136, 23)
        Me.RadioButton1.TabIndex = 59
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Fill by mouse click"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.FlatAppearance.BorderSize = 0
        Me.RadioButton2.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.RadioButton2.ForeColor = System.Drawing.Color.Gainsboro
        Me.RadioButton2.Location = New System.Drawing.Point(466, 286)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(138, 23)
        Me.RadioButton2.TabIndex = 60
        Me.RadioButton2.Text = "Fill by mouse over"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'BarreHaut
        '
        Me.BarreHaut.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.BarreHaut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BarreHaut.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarreHaut.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.BarreHaut.Location = New System.Drawing.Point(0, 0)
        Me.BarreHaut.Name = "BarreHaut"
        Me.BarreHaut.Size = New System.Drawing.Size(827, 30)
        Me.BarreHaut.TabIndex = 61
        Me.BarreHaut.Text = "Label12"
        Me.BarreHaut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMinimize
        '
        Me.BtnMinimize.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.BtnMinimize.FlatAppearance.BorderSize = 0
        Me.BtnMinimize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnMinimize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnMinimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMinimize.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMinimize.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.BtnMinimize.Location = New System.Drawing.Point(767, -1)
        Me.BtnMinimize.Name = "BtnMinimize"
        Me.BtnMinimize.Size = New System.Drawing.Size(30, 30)
        Me.BtnMinimize.TabIndex = 63
        Me.BtnMinimize.Text = "_"
        Me.BtnMinimize.UseVisualStyleBackColor = False
        '
        'BtnEnd
        '
        Me.BtnEnd.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.BtnEnd.FlatAppearance.BorderSize = 0
        Me.BtnEnd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnEnd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.OrangeRed
        Me.BtnEnd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnd.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.BtnEnd.Location = New System.Drawing.Point(797, 0)
        Me.BtnEnd.Name = "BtnEnd"
        Me.BtnEnd.Size = New System.Drawing.Size(30, 30)
        Me.BtnEnd.TabIndex = 62
        Me.BtnEnd.Text = "X"
        Me.BtnEnd.UseVisualStyleBackColor = False
        '
        'D8
        '
        Me.D8.BackColor = System.Drawing.Color.Black
        Me.D8.DigitResult = CType(0, Byte)
        Me.D8.L1 = "0"
        Me.D8.L2 = "0"
        Me.D8.L3 = "0"
        Me.D8.L4 = "0"
        Me.D8.L5 = "0"
        Me.D8.L6 = "0"
        Me.D8.L7 = "0"
        Me.D8.L8 = "0"
        Me.D8.Location = New System.Drawing.Point(723, 41)
        Me.D8.Name = "D8"
        Me.D8.Size = New System.Drawing.Size(94, 196)
        Me.D8.TabIndex = 58
        '
        'D7
        '
        Me.D7.BackColor = System.Drawing.Color.Black
        Me.D7.DigitResult = CType(0, Byte)
        Me.D7.L1 = "0"
        Me.D7.L2 = "0"
        Me.D7.L3 = "0"
        Me.D7.L4 = "0"
        Me.D7.L5 = "0"
        Me.D7.L6 = "0"
        Me.D7.L7 = "0"
        Me.D7.L8 = "0"
        Me.D7.Location = New System.Drawing.Point(621, 41)
        Me.D7.Name = "D7"
        Me.D7.Size = New System.Drawing.Size(94, 196)
        Me.D7.TabIndex = 57
        '
        'D6
        '
        Me.D6.BackColor = System.Drawing.Color.Black
        Me.D6.DigitResult = CType(0, Byte)
        Me.D6.L1 = "0"
        Me.D6.L2 = "0"
        Me.D6.L3 = "0"
        Me.D6.L4 = "0"
        Me.D6.L5 = "0"
        Me.D6.L6 = "0"
        Me.D6.L7 = "0"
        Me.D6.L8 = "0"
        Me.D6.Location = New System.Drawing.Point(519, 41)
        Me.D6.Name = "D6"
        Me.D6.Size = New System.Drawing.Size(94, 196)
        Me.D6.TabIndex = 56
        '
        'D5
        '
        Me.D5.BackColor = System.Drawing.Color.Black
        Me.D5.DigitResult = CType(0, Byte)
        Me.D5.L1 = "0"
        Me.D5.L2 = "0"
        Me.D5.L3 = "0"
        Me.D5.L4 = "0"
        Me.D5.L5 = "0"
        Me.D5.L6 = "0"
        Me.D5.L7 = "0"
        Me.D5.L8 = "0"
        Me.D5.Location = New System.Drawing.Point(417, 41)
        Me.D5.Name = "D5"
        Me.D5.Size = New System.Drawing.Size(94, 196)
        Me.D5.TabIndex = 55
        '
        'D4
        '
        Me.D4.BackColor = System.Drawing.Color.Black
        Me.D4.DigitResult = CType(0, Byte)
        Me.D4.L1 = "0"
        Me.D4.L2 = "0"
        Me.D4.L3 = "0"
        Me.D4.L4 = "0"
        Me.D4.L5 = "0"
        Me.D4.L6 = "0"
        Me.D4.L7 = "0"
        Me.D4.L8 = "0"
        Me.D4.Location = New System.Drawing.Point(315, 41)
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(94, 196)
        Me.D4.TabIndex = 54
        '
        'D3
        '
        Me.D3.BackColor = System.Drawing.Color.Black
        Me.D3.DigitResult = CType(0, Byte)
        Me.D3.L1 = "0"
        Me.D3.L2 = "0"
        Me.D3.L3 = "0"
        Me.D3.L4 = "0"
        Me.D3.L5 = "0"
        Me.D3.L6 = "0"
        Me.D3.L7 = "0"
        Me.D3.L8 = "0"
        Me.D3.Location = New System.Drawing.Point(213, 41)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(94, 196)
        Me.D3.TabIndex = 53
        '
        'D2
        '
        Me.D2.BackColor = System.Drawing.Color.Black
        Me.D2.DigitResult = CType(0, Byte)
        Me.D2.L1 = "0"
        Me.D2.L2 = "0"
        Me.D2.L3 = "0"
        Me.D2.L4 = "0"
        Me.D2.L5 = "0"
        Me.D2.L6 = "0"
        Me.D2.L7 = "0"
        Me.D2.L8 = "0"
        Me.D2.Location = New System.Drawing.Point(111, 41)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(94, 196)
        Me.D2.TabIndex = 52
        '
        'D1
        '
        Me.D1.BackColor = System.Drawing.Color.Black
        Me.D1.DigitResult = CType(0, Byte)
        Me.D1.L1 = "0"
        Me.D1.L2 = "0"
        Me.D1.L3 = "0"
        Me.D1.L4 = "0"
        Me.D1.L5 = "0"
        Me.D1.L6 = "0"
        Me.D1.L7 = "0"
        Me.D1.L8 = "0"
        Me.D1.Location = New System.Drawing.Point(9, 41)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(94, 196)
        Me.D1.TabIndex = 51
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Gainsboro
        Me.Button6.Location = New System.Drawing.Point(596, 589)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(221, 31)
        Me.Button6.TabIndex = 64
        Me.Button6.Text = "Donate with PayPal"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(827, 627)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.BtnMinimize)
        Me.Controls.Add(Me.BtnEnd)
        Me.Controls.Add(Me.BarreHaut)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.D8)
        Me.Controls.Add(Me.D7)
        Me.Controls.Add(Me.D6)
        Me.Controls.Add(Me.D5)
        Me.Controls.Add(Me.D4)
        Me.Controls.Add(Me.D3)
        Me.Controls.Add(Me.D2)
        Me.Controls.Add(Me.D1)
        Me.Controls.Add(Me.BtnMasterReset)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnOpen)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.BtnRndSeq)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TM1638 Pattern Creator"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents BtnSave As Button
    Friend WithEvents BtnOpen As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents BtnRndSeq As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents HScrollBar1 As HScrollBar
    Friend WithEvents Button3 As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents Timer2 As Timer
    Friend WithEvents BtnMasterReset As Button
    Friend WithEvents D8 As Digital.digit
    Friend WithEvents D7 As Digital.digit
    Friend WithEvents D6 As Digital.digit
    Friend WithEvents D5 As Digital.digit
    Friend WithEvents D4 As Digital.digit
    Friend WithEvents D3 As Digital.digit
    Friend WithEvents D2 As Digital.digit
    Friend WithEvents D1 As Digital.digit
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents BarreHaut As Label
    Friend WithEvents BtnMinimize As Button
    Friend WithEvents BtnEnd As Button
    Friend WithEvents Button6 As Button
End Class
