<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMathThing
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
        Me.txtUserEnter = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDouble3Digit = New System.Windows.Forms.TextBox()
        Me.btnDouble3Digit = New System.Windows.Forms.Button()
        Me.btnDivide7 = New System.Windows.Forms.Button()
        Me.txtDivide7 = New System.Windows.Forms.TextBox()
        Me.btnDivide11 = New System.Windows.Forms.Button()
        Me.txtDivide11 = New System.Windows.Forms.TextBox()
        Me.btnDivide13 = New System.Windows.Forms.Button()
        Me.txtDivide13 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtUserEnter
        '
        Me.txtUserEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserEnter.Location = New System.Drawing.Point(212, 99)
        Me.txtUserEnter.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtUserEnter.MaxLength = 3
        Me.txtUserEnter.Name = "txtUserEnter"
        Me.txtUserEnter.Size = New System.Drawing.Size(115, 26)
        Me.txtUserEnter.TabIndex = 0
        Me.txtUserEnter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 99)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Enter three digit number"
        '
        'txtDouble3Digit
        '
        Me.txtDouble3Digit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDouble3Digit.Location = New System.Drawing.Point(212, 135)
        Me.txtDouble3Digit.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDouble3Digit.Name = "txtDouble3Digit"
        Me.txtDouble3Digit.ReadOnly = True
        Me.txtDouble3Digit.Size = New System.Drawing.Size(115, 26)
        Me.txtDouble3Digit.TabIndex = 2
        Me.txtDouble3Digit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnDouble3Digit
        '
        Me.btnDouble3Digit.Enabled = False
        Me.btnDouble3Digit.Location = New System.Drawing.Point(19, 132)
        Me.btnDouble3Digit.Name = "btnDouble3Digit"
        Me.btnDouble3Digit.Size = New System.Drawing.Size(173, 34)
        Me.btnDouble3Digit.TabIndex = 3
        Me.btnDouble3Digit.Text = "Click Me First"
        Me.btnDouble3Digit.UseVisualStyleBackColor = True
        '
        'btnDivide7
        '
        Me.btnDivide7.Enabled = False
        Me.btnDivide7.Location = New System.Drawing.Point(18, 172)
        Me.btnDivide7.Name = "btnDivide7"
        Me.btnDivide7.Size = New System.Drawing.Size(173, 34)
        Me.btnDivide7.TabIndex = 5
        Me.btnDivide7.Text = "Click Me Second"
        Me.btnDivide7.UseVisualStyleBackColor = True
        '
        'txtDivide7
        '
        Me.txtDivide7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivide7.Location = New System.Drawing.Point(211, 175)
        Me.txtDivide7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDivide7.Name = "txtDivide7"
        Me.txtDivide7.ReadOnly = True
        Me.txtDivide7.Size = New System.Drawing.Size(115, 26)
        Me.txtDivide7.TabIndex = 4
        Me.txtDivide7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnDivide11
        '
        Me.btnDivide11.Enabled = False
        Me.btnDivide11.Location = New System.Drawing.Point(18, 212)
        Me.btnDivide11.Name = "btnDivide11"
        Me.btnDivide11.Size = New System.Drawing.Size(173, 34)
        Me.btnDivide11.TabIndex = 7
        Me.btnDivide11.Text = "Click MeThird"
        Me.btnDivide11.UseVisualStyleBackColor = True
        '
        'txtDivide11
        '
        Me.txtDivide11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivide11.Location = New System.Drawing.Point(211, 215)
        Me.txtDivide11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDivide11.Name = "txtDivide11"
        Me.txtDivide11.ReadOnly = True
        Me.txtDivide11.Size = New System.Drawing.Size(115, 26)
        Me.txtDivide11.TabIndex = 6
        Me.txtDivide11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnDivide13
        '
        Me.btnDivide13.Enabled = False
        Me.btnDivide13.Location = New System.Drawing.Point(20, 252)
        Me.btnDivide13.Name = "btnDivide13"
        Me.btnDivide13.Size = New System.Drawing.Size(173, 34)
        Me.btnDivide13.TabIndex = 9
        Me.btnDivide13.Text = "Click Me Fourth"
        Me.btnDivide13.UseVisualStyleBackColor = True
        '
        'txtDivide13
        '
        Me.txtDivide13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivide13.Location = New System.Drawing.Point(213, 255)
        Me.txtDivide13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDivide13.Name = "txtDivide13"
        Me.txtDivide13.ReadOnly = True
        Me.txtDivide13.Size = New System.Drawing.Size(115, 26)
        Me.txtDivide13.TabIndex = 8
        Me.txtDivide13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(15, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(312, 73)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Enter a three digit number, then we will ""double"" it, divide it by 7, then 11, th" & _
            "en 13.  See what happens"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(215, 294)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(112, 30)
        Me.btnClear.TabIndex = 11
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'FrmMathThing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(342, 332)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnDivide13)
        Me.Controls.Add(Me.txtDivide13)
        Me.Controls.Add(Me.btnDivide11)
        Me.Controls.Add(Me.txtDivide11)
        Me.Controls.Add(Me.btnDivide7)
        Me.Controls.Add(Me.txtDivide7)
        Me.Controls.Add(Me.btnDouble3Digit)
        Me.Controls.Add(Me.txtDouble3Digit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtUserEnter)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "FrmMathThing"
        Me.Text = "Math Thing"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtUserEnter As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDouble3Digit As System.Windows.Forms.TextBox
    Friend WithEvents btnDouble3Digit As System.Windows.Forms.Button
    Friend WithEvents btnDivide7 As System.Windows.Forms.Button
    Friend WithEvents txtDivide7 As System.Windows.Forms.TextBox
    Friend WithEvents btnDivide11 As System.Windows.Forms.Button
    Friend WithEvents txtDivide11 As System.Windows.Forms.TextBox
    Friend WithEvents btnDivide13 As System.Windows.Forms.Button
    Friend WithEvents txtDivide13 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button

End Class
