<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AnswerTB = New System.Windows.Forms.TextBox()
        Me.HintBtn = New System.Windows.Forms.Button()
        Me.Submit = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RedX = New System.Windows.Forms.PictureBox()
        CType(Me.RedX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Answer:"
        '
        'AnswerTB
        '
        Me.AnswerTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTB.Location = New System.Drawing.Point(91, 23)
        Me.AnswerTB.Name = "AnswerTB"
        Me.AnswerTB.Size = New System.Drawing.Size(243, 29)
        Me.AnswerTB.TabIndex = 0
        '
        'HintBtn
        '
        Me.HintBtn.Location = New System.Drawing.Point(12, 62)
        Me.HintBtn.Name = "HintBtn"
        Me.HintBtn.Size = New System.Drawing.Size(119, 44)
        Me.HintBtn.TabIndex = 1
        Me.HintBtn.TabStop = False
        Me.HintBtn.Text = "Hint?"
        Me.HintBtn.UseVisualStyleBackColor = True
        '
        'Submit
        '
        Me.Submit.Location = New System.Drawing.Point(347, 12)
        Me.Submit.Name = "Submit"
        Me.Submit.Size = New System.Drawing.Size(127, 40)
        Me.Submit.TabIndex = 1
        Me.Submit.Text = "Submit"
        Me.Submit.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(137, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 18)
        Me.Label2.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(341, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 20)
        Me.Label3.TabIndex = 5
        '
        'RedX
        '
        Me.RedX.Image = My.Resources.Resources.RedX
        Me.RedX.Location = New System.Drawing.Point(478, 4)
        Me.RedX.Name = "RedX"
        Me.RedX.Size = New System.Drawing.Size(60, 60)
        Me.RedX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RedX.TabIndex = 6
        Me.RedX.TabStop = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 120)
        Me.Controls.Add(Me.RedX)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Submit)
        Me.Controls.Add(Me.HintBtn)
        Me.Controls.Add(Me.AnswerTB)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form2"
        Me.Text = "What am I?"
        CType(Me.RedX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AnswerTB As System.Windows.Forms.TextBox
    Friend WithEvents HintBtn As System.Windows.Forms.Button
    Friend WithEvents Submit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RedX As System.Windows.Forms.PictureBox
End Class
