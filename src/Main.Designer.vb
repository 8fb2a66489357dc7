<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.REP = New System.Windows.Forms.TextBox()
        Me.WIT = New System.Windows.Forms.TextBox()
        Me.REPL = New System.Windows.Forms.Label()
        Me.WI = New System.Windows.Forms.Label()
        Me.FOLD = New System.Windows.Forms.TextBox()
        Me.FoldLbl = New System.Windows.Forms.Label()
        Me.FDB = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.PFX = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VerLbl = New System.Windows.Forms.Label()
        Me.IdxLbl = New System.Windows.Forms.Label()
        Me.StartIndex = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'REP
        '
        Me.REP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REP.Location = New System.Drawing.Point(12, 45)
        Me.REP.Name = "REP"
        Me.REP.Size = New System.Drawing.Size(635, 30)
        Me.REP.TabIndex = 0
        '
        'WIT
        '
        Me.WIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WIT.Location = New System.Drawing.Point(13, 106)
        Me.WIT.Name = "WIT"
        Me.WIT.Size = New System.Drawing.Size(635, 30)
        Me.WIT.TabIndex = 1
        '
        'REPL
        '
        Me.REPL.AutoSize = True
        Me.REPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REPL.ForeColor = System.Drawing.Color.White
        Me.REPL.Location = New System.Drawing.Point(8, 17)
        Me.REPL.Name = "REPL"
        Me.REPL.Size = New System.Drawing.Size(83, 25)
        Me.REPL.TabIndex = 2
        Me.REPL.Text = "Replace"
        '
        'WI
        '
        Me.WI.AutoSize = True
        Me.WI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WI.ForeColor = System.Drawing.Color.White
        Me.WI.Location = New System.Drawing.Point(12, 78)
        Me.WI.Name = "WI"
        Me.WI.Size = New System.Drawing.Size(52, 25)
        Me.WI.TabIndex = 3
        Me.WI.Text = "With"
        '
        'FOLD
        '
        Me.FOLD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FOLD.Location = New System.Drawing.Point(12, 351)
        Me.FOLD.Name = "FOLD"
        Me.FOLD.ReadOnly = True
        Me.FOLD.Size = New System.Drawing.Size(635, 30)
        Me.FOLD.TabIndex = 4
        '
        'FoldLbl
        '
        Me.FoldLbl.AutoSize = True
        Me.FoldLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoldLbl.ForeColor = System.Drawing.Color.White
        Me.FoldLbl.Location = New System.Drawing.Point(8, 323)
        Me.FoldLbl.Name = "FoldLbl"
        Me.FoldLbl.Size = New System.Drawing.Size(67, 25)
        Me.FoldLbl.TabIndex = 5
        Me.FoldLbl.Text = "Folder"
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 225)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(188, 62)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Renumber"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(206, 225)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(179, 62)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Rename"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(562, 225)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 62)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "End"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(475, 305)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(173, 40)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Select Folder"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(402, 205)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(104, 80)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(9, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(76, 21)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Folders"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(9, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(58, 21)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Files"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'PFX
        '
        Me.PFX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFX.Location = New System.Drawing.Point(12, 169)
        Me.PFX.Name = "PFX"
        Me.PFX.Size = New System.Drawing.Size(635, 30)
        Me.PFX.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 25)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Prefix"
        '
        'VerLbl
        '
        Me.VerLbl.AutoSize = True
        Me.VerLbl.ForeColor = System.Drawing.Color.White
        Me.VerLbl.Location = New System.Drawing.Point(596, 384)
        Me.VerLbl.Name = "VerLbl"
        Me.VerLbl.Size = New System.Drawing.Size(51, 17)
        Me.VerLbl.TabIndex = 13
        Me.VerLbl.Text = "Label2"
        '
        'IdxLbl
        '
        Me.IdxLbl.AutoSize = True
        Me.IdxLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdxLbl.ForeColor = System.Drawing.Color.White
        Me.IdxLbl.Location = New System.Drawing.Point(8, 290)
        Me.IdxLbl.Name = "IdxLbl"
        Me.IdxLbl.Size = New System.Drawing.Size(104, 20)
        Me.IdxLbl.TabIndex = 15
        Me.IdxLbl.Text = "Start Index ="
        '
        'StartIndex
        '
        Me.StartIndex.BackColor = System.Drawing.Color.Black
        Me.StartIndex.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StartIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartIndex.ForeColor = System.Drawing.Color.White
        Me.StartIndex.Location = New System.Drawing.Point(133, 290)
        Me.StartIndex.Name = "StartIndex"
        Me.StartIndex.Size = New System.Drawing.Size(67, 20)
        Me.StartIndex.TabIndex = 16
        Me.StartIndex.Text = "0"
        Me.StartIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StartIndex.WordWrap = False
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(666, 408)
        Me.Controls.Add(Me.StartIndex)
        Me.Controls.Add(Me.IdxLbl)
        Me.Controls.Add(Me.VerLbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PFX)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.FoldLbl)
        Me.Controls.Add(Me.FOLD)
        Me.Controls.Add(Me.WI)
        Me.Controls.Add(Me.REPL)
        Me.Controls.Add(Me.WIT)
        Me.Controls.Add(Me.REP)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.Name = "Main"
        Me.Text = "Renamer II"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents REP As System.Windows.Forms.TextBox
    Friend WithEvents WIT As System.Windows.Forms.TextBox
    Friend WithEvents REPL As System.Windows.Forms.Label
    Friend WithEvents WI As System.Windows.Forms.Label
    Friend WithEvents FOLD As System.Windows.Forms.TextBox
    Friend WithEvents FoldLbl As System.Windows.Forms.Label
    Friend WithEvents FDB As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents PFX As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents VerLbl As System.Windows.Forms.Label
    Friend WithEvents IdxLbl As System.Windows.Forms.Label
    Friend WithEvents StartIndex As System.Windows.Forms.TextBox

End Class
