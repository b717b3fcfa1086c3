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
        Me.txtCalc = New System.Windows.Forms.TextBox()
        Me.btn_1 = New System.Windows.Forms.Button()
        Me.btn_2 = New System.Windows.Forms.Button()
        Me.btn_3 = New System.Windows.Forms.Button()
        Me.btn_6 = New System.Windows.Forms.Button()
        Me.btn_5 = New System.Windows.Forms.Button()
        Me.btn_4 = New System.Windows.Forms.Button()
        Me.btn_9 = New System.Windows.Forms.Button()
        Me.btn_8 = New System.Windows.Forms.Button()
        Me.btn_7 = New System.Windows.Forms.Button()
        Me.btn_Subtract = New System.Windows.Forms.Button()
        Me.btn_Add = New System.Windows.Forms.Button()
        Me.btn_0 = New System.Windows.Forms.Button()
        Me.btn_Multiply = New System.Windows.Forms.Button()
        Me.btn_Divide = New System.Windows.Forms.Button()
        Me.btn_Equal = New System.Windows.Forms.Button()
        Me.btn_Clear = New System.Windows.Forms.Button()
        Me.btn_Off = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtCalc
        '
        Me.txtCalc.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc.Location = New System.Drawing.Point(49, 19)
        Me.txtCalc.Name = "txtCalc"
        Me.txtCalc.Size = New System.Drawing.Size(183, 27)
        Me.txtCalc.TabIndex = 0
        Me.txtCalc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn_1
        '
        Me.btn_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_1.Location = New System.Drawing.Point(49, 186)
        Me.btn_1.Name = "btn_1"
        Me.btn_1.Size = New System.Drawing.Size(44, 43)
        Me.btn_1.TabIndex = 1
        Me.btn_1.Text = "1"
        Me.btn_1.UseVisualStyleBackColor = True
        '
        'btn_2
        '
        Me.btn_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_2.Location = New System.Drawing.Point(119, 186)
        Me.btn_2.Name = "btn_2"
        Me.btn_2.Size = New System.Drawing.Size(44, 43)
        Me.btn_2.TabIndex = 2
        Me.btn_2.Text = "2"
        Me.btn_2.UseVisualStyleBackColor = True
        '
        'btn_3
        '
        Me.btn_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_3.Location = New System.Drawing.Point(188, 186)
        Me.btn_3.Name = "btn_3"
        Me.btn_3.Size = New System.Drawing.Size(44, 43)
        Me.btn_3.TabIndex = 3
        Me.btn_3.Text = "3"
        Me.btn_3.UseVisualStyleBackColor = True
        '
        'btn_6
        '
        Me.btn_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_6.Location = New System.Drawing.Point(188, 127)
        Me.btn_6.Name = "btn_6"
        Me.btn_6.Size = New System.Drawing.Size(44, 43)
        Me.btn_6.TabIndex = 6
        Me.btn_6.Text = "6"
        Me.btn_6.UseVisualStyleBackColor = True
        '
        'btn_5
        '
        Me.btn_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_5.Location = New System.Drawing.Point(119, 127)
        Me.btn_5.Name = "btn_5"
        Me.btn_5.Size = New System.Drawing.Size(44, 43)
        Me.btn_5.TabIndex = 5
        Me.btn_5.Text = "5"
        Me.btn_5.UseVisualStyleBackColor = True
        '
        'btn_4
        '
        Me.btn_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_4.Location = New System.Drawing.Point(49, 127)
        Me.btn_4.Name = "btn_4"
        Me.btn_4.Size = New System.Drawing.Size(44, 43)
        Me.btn_4.TabIndex = 4
        Me.btn_4.Text = "4"
        Me.btn_4.UseVisualStyleBackColor = True
        '
        'btn_9
        '
        Me.btn_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_9.Location = New System.Drawing.Point(188, 67)
        Me.btn_9.Name = "btn_9"
        Me.btn_9.Size = New System.Drawing.Size(44, 43)
        Me.btn_9.TabIndex = 9
        Me.btn_9.Text = "9"
        Me.btn_9.UseVisualStyleBackColor = True
        '
        'btn_8
        '
        Me.btn_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_8.Location = New System.Drawing.Point(119, 67)
        Me.btn_8.Name = "btn_8"
        Me.btn_8.Size = New System.Drawing.Size(44, 43)
        Me.btn_8.TabIndex = 8
        Me.btn_8.Text = "8"
        Me.btn_8.UseVisualStyleBackColor = True
        '
        'btn_7
        '
        Me.btn_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_7.Location = New System.Drawing.Point(49, 67)
        Me.btn_7.Name = "btn_7"
        Me.btn_7.Size = New System.Drawing.Size(44, 43)
        Me.btn_7.TabIndex = 7
        Me.btn_7.Text = "7"
        Me.btn_7.UseVisualStyleBackColor = True
        '
        'btn_Subtract
        '
        Me.btn_Subtract.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_Subtract.Location = New System.Drawing.Point(325, 67)
        Me.btn_Subtract.Name = "btn_Subtract"
        Me.btn_Subtract.Size = New System.Drawing.Size(44, 43)
        Me.btn_Subtract.TabIndex = 12
        Me.btn_Subtract.Text = "-"
        Me.btn_Subtract.UseVisualStyleBackColor = True
        '
        'btn_Add
        '
        Me.btn_Add.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_Add.Location = New System.Drawing.Point(275, 67)
        Me.btn_Add.Name = "btn_Add"
        Me.btn_Add.Size = New System.Drawing.Size(44, 43)
        Me.btn_Add.TabIndex = 11
        Me.btn_Add.Text = "+"
        Me.btn_Add.UseVisualStyleBackColor = True
        '
        'btn_0
        '
        Me.btn_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_0.Location = New System.Drawing.Point(119, 244)
        Me.btn_0.Name = "btn_0"
        Me.btn_0.Size = New System.Drawing.Size(44, 43)
        Me.btn_0.TabIndex = 10
        Me.btn_0.Text = "0"
        Me.btn_0.UseVisualStyleBackColor = True
        '
        'btn_Multiply
        '
        Me.btn_Multiply.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_Multiply.Location = New System.Drawing.Point(275, 127)
        Me.btn_Multiply.Name = "btn_Multiply"
        Me.btn_Multiply.Size = New System.Drawing.Size(44, 43)
        Me.btn_Multiply.TabIndex = 15
        Me.btn_Multiply.Text = "x"
        Me.btn_Multiply.UseVisualStyleBackColor = True
        '
        'btn_Divide
        '
        Me.btn_Divide.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_Divide.Location = New System.Drawing.Point(325, 127)
        Me.btn_Divide.Name = "btn_Divide"
        Me.btn_Divide.Size = New System.Drawing.Size(44, 43)
        Me.btn_Divide.TabIndex = 14
        Me.btn_Divide.Text = "/"
        Me.btn_Divide.UseVisualStyleBackColor = True
        '
        'btn_Equal
        '
        Me.btn_Equal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_Equal.Location = New System.Drawing.Point(275, 186)
        Me.btn_Equal.Name = "btn_Equal"
        Me.btn_Equal.Size = New System.Drawing.Size(44, 43)
        Me.btn_Equal.TabIndex = 13
        Me.btn_Equal.Text = "="
        Me.btn_Equal.UseVisualStyleBackColor = True
        '
        'btn_Clear
        '
        Me.btn_Clear.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_Clear.ForeColor = System.Drawing.Color.White
        Me.btn_Clear.Location = New System.Drawing.Point(325, 186)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(44, 43)
        Me.btn_Clear.TabIndex = 16
        Me.btn_Clear.Text = "C"
        Me.btn_Clear.UseVisualStyleBackColor = False
        '
        'btn_Off
        '
        Me.btn_Off.BackColor = System.Drawing.Color.Black
        Me.btn_Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Off.ForeColor = System.Drawing.Color.White
        Me.btn_Off.Location = New System.Drawing.Point(275, 244)
        Me.btn_Off.Name = "btn_Off"
        Me.btn_Off.Size = New System.Drawing.Size(94, 43)
        Me.btn_Off.TabIndex = 18
        Me.btn_Off.Text = "OFF"
        Me.btn_Off.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 317)
        Me.Controls.Add(Me.btn_Off)
        Me.Controls.Add(Me.btn_Clear)
        Me.Controls.Add(Me.btn_Multiply)
        Me.Controls.Add(Me.btn_Divide)
        Me.Controls.Add(Me.btn_Equal)
        Me.Controls.Add(Me.btn_Subtract)
        Me.Controls.Add(Me.btn_Add)
        Me.Controls.Add(Me.btn_0)
        Me.Controls.Add(Me.btn_9)
        Me.Controls.Add(Me.btn_8)
        Me.Controls.Add(Me.btn_7)
        Me.Controls.Add(Me.btn_6)
        Me.Controls.Add(Me.btn_5)
        Me.Controls.Add(Me.btn_4)
        Me.Controls.Add(Me.btn_3)
        Me.Controls.Add(Me.btn_2)
        Me.Controls.Add(Me.btn_1)
        Me.Controls.Add(Me.txtCalc)
        Me.Name = "Form1"
        Me.Text = "Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCalc As System.Windows.Forms.TextBox
    Friend WithEvents btn_1 As System.Windows.Forms.Button
    Friend WithEvents btn_2 As System.Windows.Forms.Button
    Friend WithEvents btn_3 As System.Windows.Forms.Button
    Friend WithEvents btn_6 As System.Windows.Forms.Button
    Friend WithEvents btn_5 As System.Windows.Forms.Button
    Friend WithEvents btn_4 As System.Windows.Forms.Button
    Friend WithEvents btn_9 As System.Windows.Forms.Button
    Friend WithEvents btn_8 As System.Windows.Forms.Button
    Friend WithEvents btn_7 As System.Windows.Forms.Button
    Friend WithEvents btn_Subtract As System.Windows.Forms.Button
    Friend WithEvents btn_Add As System.Windows.Forms.Button
    Friend WithEvents btn_0 As System.Windows.Forms.Button
    Friend WithEvents btn_Multiply As System.Windows.Forms.Button
    Friend WithEvents btn_Divide As System.Windows.Forms.Button
    Friend WithEvents btn_Equal As System.Windows.Forms.Button
    Friend WithEvents btn_Clear As System.Windows.Forms.Button
    Friend WithEvents btn_Off As System.Windows.Forms.Button

End Class
