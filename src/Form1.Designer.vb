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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.InductanceA = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CalculateA = New System.Windows.Forms.Button
        Me.lblTurnsA = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbALa = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbIndA = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RadioButton3_mH = New System.Windows.Forms.RadioButton
        Me.RadioButton2_uH = New System.Windows.Forms.RadioButton
        Me.RadioButton_nH = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblAL_B = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.CalculateB = New System.Windows.Forms.Button
        Me.tbInductanceB = New System.Windows.Forms.TextBox
        Me.tbTurnsB = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RadioButtonB_mH = New System.Windows.Forms.RadioButton
        Me.RadioButtonB_uH = New System.Windows.Forms.RadioButton
        Me.RadioButtonB_nH = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lbl_Ind_C = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.CalculateC = New System.Windows.Forms.Button
        Me.tbAL_C = New System.Windows.Forms.TextBox
        Me.tbTurns_C = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'InductanceA
        '
        Me.InductanceA.AutoSize = True
        Me.InductanceA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InductanceA.Location = New System.Drawing.Point(1, 23)
        Me.InductanceA.Name = "InductanceA"
        Me.InductanceA.Size = New System.Drawing.Size(95, 13)
        Me.InductanceA.TabIndex = 0
        Me.InductanceA.Text = "Inductance (L):"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CalculateA)
        Me.GroupBox1.Controls.Add(Me.lblTurnsA)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.tbALa)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tbIndA)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.InductanceA)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(16, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(179, 195)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'CalculateA
        '
        Me.CalculateA.Location = New System.Drawing.Point(54, 157)
        Me.CalculateA.Name = "CalculateA"
        Me.CalculateA.Size = New System.Drawing.Size(75, 23)
        Me.CalculateA.TabIndex = 8
        Me.CalculateA.Text = "Calculate"
        Me.CalculateA.UseVisualStyleBackColor = True
        '
        'lblTurnsA
        '
        Me.lblTurnsA.AutoSize = True
        Me.lblTurnsA.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurnsA.ForeColor = System.Drawing.Color.Red
        Me.lblTurnsA.Location = New System.Drawing.Point(118, 131)
        Me.lblTurnsA.Name = "lblTurnsA"
        Me.lblTurnsA.Size = New System.Drawing.Size(0, 14)
        Me.lblTurnsA.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(-1, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Number of Turns:"
        '
        'tbALa
        '
        Me.tbALa.Location = New System.Drawing.Point(99, 90)
        Me.tbALa.Name = "tbALa"
        Me.tbALa.Size = New System.Drawing.Size(69, 20)
        Me.tbALa.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(-2, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "AL (uH/100 turns):"
        '
        'tbIndA
        '
        Me.tbIndA.Location = New System.Drawing.Point(99, 19)
        Me.tbIndA.Name = "tbIndA"
        Me.tbIndA.Size = New System.Drawing.Size(69, 20)
        Me.tbIndA.TabIndex = 3
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton3_mH)
        Me.GroupBox4.Controls.Add(Me.RadioButton2_uH)
        Me.GroupBox4.Controls.Add(Me.RadioButton_nH)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 45)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(164, 34)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        '
        'RadioButton3_mH
        '
        Me.RadioButton3_mH.AutoSize = True
        Me.RadioButton3_mH.Location = New System.Drawing.Point(118, 11)
        Me.RadioButton3_mH.Name = "RadioButton3_mH"
        Me.RadioButton3_mH.Size = New System.Drawing.Size(41, 17)
        Me.RadioButton3_mH.TabIndex = 2
        Me.RadioButton3_mH.TabStop = True
        Me.RadioButton3_mH.Text = "mH"
        Me.RadioButton3_mH.UseVisualStyleBackColor = True
        '
        'RadioButton2_uH
        '
        Me.RadioButton2_uH.AutoSize = True
        Me.RadioButton2_uH.Checked = True
        Me.RadioButton2_uH.Location = New System.Drawing.Point(62, 11)
        Me.RadioButton2_uH.Name = "RadioButton2_uH"
        Me.RadioButton2_uH.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton2_uH.TabIndex = 1
        Me.RadioButton2_uH.TabStop = True
        Me.RadioButton2_uH.Text = "uH"
        Me.RadioButton2_uH.UseVisualStyleBackColor = True
        '
        'RadioButton_nH
        '
        Me.RadioButton_nH.AutoSize = True
        Me.RadioButton_nH.Location = New System.Drawing.Point(6, 11)
        Me.RadioButton_nH.Name = "RadioButton_nH"
        Me.RadioButton_nH.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton_nH.TabIndex = 0
        Me.RadioButton_nH.TabStop = True
        Me.RadioButton_nH.Text = "nH"
        Me.RadioButton_nH.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblAL_B)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.CalculateB)
        Me.GroupBox2.Controls.Add(Me.tbInductanceB)
        Me.GroupBox2.Controls.Add(Me.tbTurnsB)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(216, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(179, 195)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'lblAL_B
        '
        Me.lblAL_B.AutoSize = True
        Me.lblAL_B.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAL_B.ForeColor = System.Drawing.Color.Red
        Me.lblAL_B.Location = New System.Drawing.Point(89, 132)
        Me.lblAL_B.Name = "lblAL_B"
        Me.lblAL_B.Size = New System.Drawing.Size(49, 14)
        Me.lblAL_B.TabIndex = 13
        Me.lblAL_B.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(57, 132)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "AL :"
        '
        'CalculateB
        '
        Me.CalculateB.Location = New System.Drawing.Point(50, 157)
        Me.CalculateB.Name = "CalculateB"
        Me.CalculateB.Size = New System.Drawing.Size(75, 23)
        Me.CalculateB.TabIndex = 11
        Me.CalculateB.Text = "Calculate"
        Me.CalculateB.UseVisualStyleBackColor = True
        '
        'tbInductanceB
        '
        Me.tbInductanceB.Location = New System.Drawing.Point(102, 54)
        Me.tbInductanceB.Name = "tbInductanceB"
        Me.tbInductanceB.Size = New System.Drawing.Size(69, 20)
        Me.tbInductanceB.TabIndex = 10
        '
        'tbTurnsB
        '
        Me.tbTurnsB.Location = New System.Drawing.Point(102, 19)
        Me.tbTurnsB.Name = "tbTurnsB"
        Me.tbTurnsB.Size = New System.Drawing.Size(69, 20)
        Me.tbTurnsB.TabIndex = 9
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButtonB_mH)
        Me.GroupBox5.Controls.Add(Me.RadioButtonB_uH)
        Me.GroupBox5.Controls.Add(Me.RadioButtonB_nH)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 90)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(164, 34)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        '
        'RadioButtonB_mH
        '
        Me.RadioButtonB_mH.AutoSize = True
        Me.RadioButtonB_mH.Location = New System.Drawing.Point(118, 11)
        Me.RadioButtonB_mH.Name = "RadioButtonB_mH"
        Me.RadioButtonB_mH.Size = New System.Drawing.Size(41, 17)
        Me.RadioButtonB_mH.TabIndex = 2
        Me.RadioButtonB_mH.TabStop = True
        Me.RadioButtonB_mH.Text = "mH"
        Me.RadioButtonB_mH.UseVisualStyleBackColor = True
        '
        'RadioButtonB_uH
        '
        Me.RadioButtonB_uH.AutoSize = True
        Me.RadioButtonB_uH.Checked = True
        Me.RadioButtonB_uH.Location = New System.Drawing.Point(62, 11)
        Me.RadioButtonB_uH.Name = "RadioButtonB_uH"
        Me.RadioButtonB_uH.Size = New System.Drawing.Size(39, 17)
        Me.RadioButtonB_uH.TabIndex = 1
        Me.RadioButtonB_uH.TabStop = True
        Me.RadioButtonB_uH.Text = "uH"
        Me.RadioButtonB_uH.UseVisualStyleBackColor = True
        '
        'RadioButtonB_nH
        '
        Me.RadioButtonB_nH.AutoSize = True
        Me.RadioButtonB_nH.Location = New System.Drawing.Point(6, 11)
        Me.RadioButtonB_nH.Name = "RadioButtonB_nH"
        Me.RadioButtonB_nH.Size = New System.Drawing.Size(39, 17)
        Me.RadioButtonB_nH.TabIndex = 0
        Me.RadioButtonB_nH.TabStop = True
        Me.RadioButtonB_nH.Text = "nH"
        Me.RadioButtonB_nH.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Inductance (L):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "No. of Turns:"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.lbl_Ind_C)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.CalculateC)
        Me.GroupBox3.Controls.Add(Me.tbAL_C)
        Me.GroupBox3.Controls.Add(Me.tbTurns_C)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Location = New System.Drawing.Point(413, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(179, 195)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'lbl_Ind_C
        '
        Me.lbl_Ind_C.AutoSize = True
        Me.lbl_Ind_C.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ind_C.ForeColor = System.Drawing.Color.Red
        Me.lbl_Ind_C.Location = New System.Drawing.Point(97, 130)
        Me.lbl_Ind_C.Name = "lbl_Ind_C"
        Me.lbl_Ind_C.Size = New System.Drawing.Size(49, 14)
        Me.lbl_Ind_C.TabIndex = 15
        Me.lbl_Ind_C.Text = "Label7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(23, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Inductance :"
        '
        'CalculateC
        '
        Me.CalculateC.Location = New System.Drawing.Point(49, 156)
        Me.CalculateC.Name = "CalculateC"
        Me.CalculateC.Size = New System.Drawing.Size(75, 23)
        Me.CalculateC.TabIndex = 16
        Me.CalculateC.Text = "Calculate"
        Me.CalculateC.UseVisualStyleBackColor = True
        '
        'tbAL_C
        '
        Me.tbAL_C.Location = New System.Drawing.Point(102, 70)
        Me.tbAL_C.Name = "tbAL_C"
        Me.tbAL_C.Size = New System.Drawing.Size(69, 20)
        Me.tbAL_C.TabIndex = 10
        '
        'tbTurns_C
        '
        Me.tbTurns_C.Location = New System.Drawing.Point(102, 30)
        Me.tbTurns_C.Name = "tbTurns_C"
        Me.tbTurns_C.Size = New System.Drawing.Size(69, 20)
        Me.tbTurns_C.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(62, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "AL :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "No. of Turns:"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(2, 213)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(609, 464)
        Me.WebBrowser1.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Location = New System.Drawing.Point(3, 208)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(588, 2)
        Me.Panel1.TabIndex = 5
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 674)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(626, 1600)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WinToroids  -  -  Ralraren Technology  Ltd."
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InductanceA As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tbALa As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbIndA As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3_mH As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2_uH As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_nH As System.Windows.Forms.RadioButton
    Friend WithEvents lblTurnsA As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CalculateA As System.Windows.Forms.Button
    Friend WithEvents tbInductanceB As System.Windows.Forms.TextBox
    Friend WithEvents tbTurnsB As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonB_mH As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB_uH As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB_nH As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CalculateB As System.Windows.Forms.Button
    Friend WithEvents lblAL_B As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_Ind_C As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CalculateC As System.Windows.Forms.Button
    Friend WithEvents tbAL_C As System.Windows.Forms.TextBox
    Friend WithEvents tbTurns_C As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
