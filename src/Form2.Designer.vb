<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Dialog leyfir að losa gluggann frá fylgnifærslunni til að hreinsa minnið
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

    'Nauðsynlegt fyrir Windows Form hönnuðinn
    Private components As System.ComponentModel.IContainer

    'ATH: Eftirfarandi verklagi er krafist af Windows Form Designer
    'Það er hægt að breyta því með því að nota Windows Form Designer.  
    'Ekki breyta því í kóða notanda.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(438, 151)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(93, 30)
        Me.RadioButton2.TabIndex = 32
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Óræð"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(438, 115)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(85, 30)
        Me.RadioButton1.TabIndex = 31
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Ræð"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(300, 413)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 20)
        Me.Label4.TabIndex = 29
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(157, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(482, 29)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Hvort er talan sem birtist hér ræð eða óræð?"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(356, 306)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 20)
        Me.Label2.TabIndex = 27
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(362, 306)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 29)
        Me.Label1.TabIndex = 26
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(504, 335)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(121, 49)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Skipta"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(179, 284)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(171, 58)
        Me.Button5.TabIndex = 24
        Me.Button5.Text = "Staðfesta svar"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(179, 208)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(171, 61)
        Me.Button6.TabIndex = 23
        Me.Button6.Text = "Næsta dæmi"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "n1.PNG")
        Me.ImageList1.Images.SetKeyName(1, "n2.PNG")
        Me.ImageList1.Images.SetKeyName(2, "n3.PNG")
        Me.ImageList1.Images.SetKeyName(3, "n4.PNG")
        Me.ImageList1.Images.SetKeyName(4, "n5.PNG")
        Me.ImageList1.Images.SetKeyName(5, "n6.PNG")
        Me.ImageList1.Images.SetKeyName(6, "n7.PNG")
        Me.ImageList1.Images.SetKeyName(7, "n8.PNG")
        Me.ImageList1.Images.SetKeyName(8, "n9.PNG")
        Me.ImageList1.Images.SetKeyName(9, "n10.PNG")
        Me.ImageList1.Images.SetKeyName(10, "n11.PNG")
        Me.ImageList1.Images.SetKeyName(11, "q1.PNG")
        Me.ImageList1.Images.SetKeyName(12, "q2.PNG")
        Me.ImageList1.Images.SetKeyName(13, "q4.PNG")
        Me.ImageList1.Images.SetKeyName(14, "q5.PNG")
        Me.ImageList1.Images.SetKeyName(15, "q6.PNG")
        Me.ImageList1.Images.SetKeyName(16, "q7.PNG")
        Me.ImageList1.Images.SetKeyName(17, "q8.PNG")
        Me.ImageList1.Images.SetKeyName(18, "q9.PNG")
        Me.ImageList1.Images.SetKeyName(19, "q10.PNG")
        Me.ImageList1.Images.SetKeyName(20, "q11.PNG")
        Me.ImageList1.Images.SetKeyName(21, "r1.PNG")
        Me.ImageList1.Images.SetKeyName(22, "r2.PNG")
        Me.ImageList1.Images.SetKeyName(23, "r3.PNG")
        Me.ImageList1.Images.SetKeyName(24, "r4.PNG")
        Me.ImageList1.Images.SetKeyName(25, "r5.PNG")
        Me.ImageList1.Images.SetKeyName(26, "r6.PNG")
        Me.ImageList1.Images.SetKeyName(27, "z1.PNG")
        Me.ImageList1.Images.SetKeyName(28, "z2.PNG")
        Me.ImageList1.Images.SetKeyName(29, "z3.PNG")
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(179, 97)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(156, 93)
        Me.PictureBox12.TabIndex = 30
        Me.PictureBox12.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(653, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 20)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Label5"
        Me.Label5.Visible = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Name = "Form2"
        Me.Text = "2. Ræðar tölur og óræðar."
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents Label5 As Label
End Class
