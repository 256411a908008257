<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class digit
    Inherits System.Windows.Forms.UserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelResult = New System.Windows.Forms.Label()
        Me.BtnPattern4 = New System.Windows.Forms.Button()
        Me.BtnPattern3 = New System.Windows.Forms.Button()
        Me.BtnPattern2 = New System.Windows.Forms.Button()
        Me.BtnPattern1 = New System.Windows.Forms.Button()
        Me.BtnRemplirBas = New System.Windows.Forms.Button()
        Me.BtnRemplirHaut = New System.Windows.Forms.Button()
        Me.BtnToutVider = New System.Windows.Forms.Button()
        Me.BtnToutRemplir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 10)
        Me.Label1.TabIndex = 0
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(64, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 40)
        Me.Label2.TabIndex = 1
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(64, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(10, 40)
        Me.Label3.TabIndex = 2
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 10)
        Me.Label4.TabIndex = 3
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 40)
        Me.Label5.TabIndex = 4
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 40)
        Me.Label6.TabIndex = 5
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 10)
        Me.Label7.TabIndex = 6
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(74, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 10)
        Me.Label8.TabIndex = 7
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelResult
        '
        Me.LabelResult.BackColor = System.Drawing.Color.Black
        Me.LabelResult.ForeColor = System.Drawing.Color.White
        Me.LabelResult.Location = New System.Drawing.Point(19, 124)
        Me.LabelResult.Name = "LabelResult"
        Me.LabelResult.Size = New System.Drawing.Size(53, 16)
        Me.LabelResult.TabIndex = 8
        Me.LabelResult.Text = "0"
        Me.LabelResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPattern4
        '
        Me.BtnPattern4.BackgroundImage = My.Resources.Resources.Pattern4
        Me.BtnPattern4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPattern4.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.BtnPattern4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPattern4.Location = New System.Drawing.Point(69, 170)
        Me.BtnPattern4.Name = "BtnPattern4"
        Me.BtnPattern4.Size = New System.Drawing.Size(20, 20)
        Me.BtnPattern4.TabIndex = 16
        Me.BtnPattern4.UseVisualStyleBackColor = True
        '
        'BtnPattern3
        '
        Me.BtnPattern3.BackgroundImage = My.Resources.Resources.Pattern3
        Me.BtnPattern3.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.BtnPattern3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPattern3.Location = New System.Drawing.Point(47, 170)
        Me.BtnPattern3.Name = "BtnPattern3"
        Me.BtnPattern3.Size = New System.Drawing.Size(20, 20)
        Me.BtnPattern3.TabIndex = 15
        Me.BtnPattern3.UseVisualStyleBackColor = True
        '
        'BtnPattern2
        '
        Me.BtnPattern2.BackgroundImage = My.Resources.Resources.Pattern2
        Me.BtnPattern2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPattern2.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.BtnPattern2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPattern2.Location = New System.Drawing.Point(3, 170)
        Me.BtnPattern2.Name = "BtnPattern2"
        Me.BtnPattern2.Size = New System.Drawing.Size(20, 20)
        Me.BtnPattern2.TabIndex = 14
        Me.BtnPattern2.UseVisualStyleBackColor = True
        '
        'BtnPattern1
        '
        Me.BtnPattern1.BackgroundImage = My.Resources.Resources.Pattern1
        Me.BtnPattern1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPattern1.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.BtnPattern1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPattern1.Location = New System.Drawing.Point(25, 170)
        Me.BtnPattern1.Name = "BtnPattern1"
        Me.BtnPattern1.Size = New System.Drawing.Size(20, 20)
        Me.BtnPattern1.TabIndex = 13
        Me.BtnPattern1.UseVisualStyleBackColor = True
        '
        'BtnRemplirBas
        '
        Me.BtnRemplirBas.BackgroundImage = My.Resources.Resources.RemplirBas
        Me.BtnRemplirBas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRemplirBas.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.BtnRemplirBas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRemplirBas.Location = New System.Drawing.Point(69, 144)
        Me.BtnRemplirBas.Name = "BtnRemplirBas"
        Me.BtnRemplirBas.Size = New System.Drawing.Size(20, 20)
        Me.BtnRemplirBas.TabIndex = 12
        Me.BtnRemplirBas.UseVisualStyleBackColor = True
        '
        'BtnRemplirHaut
        '
        Me.BtnRemplirHaut.BackgroundImage = My.Resources.Resources.RemplirHaut
        Me.BtnRemplirHaut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRemplirHaut.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.BtnRemplirHaut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRemplirHaut.Location = New System.Drawing.Point(47, 144)
        Me.BtnRemplirHaut.Name = "BtnRemplirHaut"
        Me.BtnRemplirHaut.Size = New System.Drawing.Size(20, 20)
        Me.BtnRemplirHaut.TabIndex = 11
        Me.BtnRemplirHaut.UseVisualStyleBackColor = True
        '
        'BtnToutVider
        '
        Me.BtnToutVider.BackgroundImage = My.Resources.Resources.ToutVider
        Me.BtnToutVider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnToutVider.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.BtnToutVider.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnToutVider.Location = New System.Drawing.Point(25, 144)
        Me.BtnToutVider.Name = "BtnToutVider"
        Me.BtnToutVider.Size = New System.Drawing.Size(20, 20)
        Me.BtnToutVider.TabIndex = 10
        Me.BtnToutVider.UseVisualStyleBackColor = True
        '
        'BtnToutRemplir
        '
        Me.BtnToutRemplir.BackgroundImage = My.Resources.Resources.ToutRemplir
        Me.BtnToutRemplir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnToutRemplir.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.BtnToutRemplir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnToutRemplir.Location = New System.Drawing.Point(3, 144)
        Me.BtnToutRemplir.Name = "BtnToutRemplir"
        Me.BtnToutRemplir.Size = New System.Drawing.Size(20, 20)
        Me.BtnToutRemplir.TabIndex = 9
        Me.BtnToutRemplir.UseVisualStyleBackColor = True
        '
        'digit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.Controls.Add(Me.BtnPattern4)
        Me.Controls.Add(Me.BtnPattern3)
        Me.Controls.Add(Me.BtnPattern2)
        Me.Controls.Add(Me.BtnPattern1)
        Me.Controls.Add(Me.BtnRemplirBas)
        Me.Controls.Add(Me.BtnRemplirHaut)
        Me.Controls.Add(Me.BtnToutVider)
        Me.Controls.Add(Me.BtnToutRemplir)
        Me.Controls.Add(Me.LabelResult)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "digit"
        Me.Size = New System.Drawing.Size(93, 193)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelResult As System.Windows.Forms.Label
    Friend WithEvents BtnToutRemplir As System.Windows.Forms.Button
    Friend WithEvents BtnToutVider As System.Windows.Forms.Button
    Friend WithEvents BtnRemplirHaut As System.Windows.Forms.Button
    Friend WithEvents BtnRemplirBas As System.Windows.Forms.Button
    Friend WithEvents BtnPattern3 As System.Windows.Forms.Button
    Friend WithEvents BtnPattern2 As System.Windows.Forms.Button
    Friend WithEvents BtnPattern1 As System.Windows.Forms.Button
    Friend WithEvents BtnPattern4 As System.Windows.Forms.Button

End Class
