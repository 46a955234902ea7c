<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResultForm
	Inherits System.Windows.Forms.Form

	'Форма переопределяет dispose для очистки списка компонентов.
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

	'Является обязательной для конструктора форм Windows Forms
	Private components As System.ComponentModel.IContainer

	'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
	'Для ее изменения используйте конструктор форм Windows Form.  
	'Не изменяйте ее в редакторе исходного кода.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResultForm))
		Me.NameLabel = New System.Windows.Forms.Label
		Me.Question1Label = New System.Windows.Forms.Label
		Me.Question2Label = New System.Windows.Forms.Label
		Me.Question3Label = New System.Windows.Forms.Label
		Me.Question4Label = New System.Windows.Forms.Label
		Me.Question5Label = New System.Windows.Forms.Label
		Me.Question6Label = New System.Windows.Forms.Label
		Me.Question7Label = New System.Windows.Forms.Label
		Me.GradeLabel = New System.Windows.Forms.Label
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'NameLabel
		'
		Me.NameLabel.AutoSize = True
		Me.NameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.NameLabel.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.NameLabel.Location = New System.Drawing.Point(12, 9)
		Me.NameLabel.Name = "NameLabel"
		Me.NameLabel.Size = New System.Drawing.Size(95, 31)
		Me.NameLabel.TabIndex = 0
		Me.NameLabel.Text = "Label1"
		'
		'Question1Label
		'
		Me.Question1Label.AutoSize = True
		Me.Question1Label.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Question1Label.Location = New System.Drawing.Point(12, 53)
		Me.Question1Label.Name = "Question1Label"
		Me.Question1Label.Size = New System.Drawing.Size(95, 31)
		Me.Question1Label.TabIndex = 0
		Me.Question1Label.Text = "Label1"
		'
		'Question2Label
		'
		Me.Question2Label.AutoSize = True
		Me.Question2Label.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Question2Label.Location = New System.Drawing.Point(12, 94)
		Me.Question2Label.Name = "Question2Label"
		Me.Question2Label.Size = New System.Drawing.Size(95, 31)
		Me.Question2Label.TabIndex = 0
		Me.Question2Label.Text = "Label1"
		'
		'Question3Label
		'
		Me.Question3Label.AutoSize = True
		Me.Question3Label.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Question3Label.Location = New System.Drawing.Point(12, 135)
		Me.Question3Label.Name = "Question3Label"
		Me.Question3Label.Size = New System.Drawing.Size(95, 31)
		Me.Question3Label.TabIndex = 0
		Me.Question3Label.Text = "Label1"
		'
		'Question4Label
		'
		Me.Question4Label.AutoSize = True
		Me.Question4Label.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Question4Label.Location = New System.Drawing.Point(12, 179)
		Me.Question4Label.Name = "Question4Label"
		Me.Question4Label.Size = New System.Drawing.Size(95, 31)
		Me.Question4Label.TabIndex = 0
		Me.Question4Label.Text = "Label1"
		'
		'Question5Label
		'
		Me.Question5Label.AutoSize = True
		Me.Question5Label.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Question5Label.Location = New System.Drawing.Point(12, 223)
		Me.Question5Label.Name = "Question5Label"
		Me.Question5Label.Size = New System.Drawing.Size(95, 31)
		Me.Question5Label.TabIndex = 0
		Me.Question5Label.Text = "Label1"
		'
		'Question6Label
		'
		Me.Question6Label.AutoSize = True
		Me.Question6Label.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Question6Label.Location = New System.Drawing.Point(12, 270)
		Me.Question6Label.Name = "Question6Label"
		Me.Question6Label.Size = New System.Drawing.Size(95, 31)
		Me.Question6Label.TabIndex = 0
		Me.Question6Label.Text = "Label1"
		'
		'Question7Label
		'
		Me.Question7Label.AutoSize = True
		Me.Question7Label.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Question7Label.Location = New System.Drawing.Point(12, 317)
		Me.Question7Label.Name = "Question7Label"
		Me.Question7Label.Size = New System.Drawing.Size(95, 31)
		Me.Question7Label.TabIndex = 0
		Me.Question7Label.Text = "Label1"
		'
		'GradeLabel
		'
		Me.GradeLabel.AutoSize = True
		Me.GradeLabel.BackColor = System.Drawing.Color.Maroon
		Me.GradeLabel.Font = New System.Drawing.Font("Times New Roman", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.GradeLabel.ForeColor = System.Drawing.Color.Yellow
		Me.GradeLabel.Location = New System.Drawing.Point(12, 359)
		Me.GradeLabel.Name = "GradeLabel"
		Me.GradeLabel.Size = New System.Drawing.Size(128, 42)
		Me.GradeLabel.TabIndex = 0
		Me.GradeLabel.Text = "Label1"
		'
		'PictureBox1
		'
		Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(456, 349)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(219, 52)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBox1.TabIndex = 1
		Me.PictureBox1.TabStop = False
		'
		'ResultForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.BackColor = System.Drawing.Color.Honeydew
		Me.ClientSize = New System.Drawing.Size(926, 435)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.GradeLabel)
		Me.Controls.Add(Me.Question7Label)
		Me.Controls.Add(Me.Question6Label)
		Me.Controls.Add(Me.Question5Label)
		Me.Controls.Add(Me.Question4Label)
		Me.Controls.Add(Me.Question3Label)
		Me.Controls.Add(Me.Question2Label)
		Me.Controls.Add(Me.Question1Label)
		Me.Controls.Add(Me.NameLabel)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "ResultForm"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Ваш результат"
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents NameLabel As System.Windows.Forms.Label
	Friend WithEvents Question1Label As System.Windows.Forms.Label
	Friend WithEvents Question2Label As System.Windows.Forms.Label
	Friend WithEvents Question3Label As System.Windows.Forms.Label
	Friend WithEvents Question4Label As System.Windows.Forms.Label
	Friend WithEvents Question5Label As System.Windows.Forms.Label
	Friend WithEvents Question6Label As System.Windows.Forms.Label
	Friend WithEvents Question7Label As System.Windows.Forms.Label
	Friend WithEvents GradeLabel As System.Windows.Forms.Label
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
