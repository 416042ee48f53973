<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.uText1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_Calc1 = New System.Windows.Forms.Button()
        Me.GemDisp1 = New System.Windows.Forms.TextBox()
        Me.LabelGemat1 = New System.Windows.Forms.Label()
        Me.LabelGemat2 = New System.Windows.Forms.Label()
        Me.GemDisp2 = New System.Windows.Forms.TextBox()
        Me.Btn_Calc2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.uText2 = New System.Windows.Forms.TextBox()
        Me.Btn_Add = New System.Windows.Forms.Button()
        Me.Btn_Multiply = New System.Windows.Forms.Button()
        Me.Btn_Subtract = New System.Windows.Forms.Button()
        Me.Btn_Divide = New System.Windows.Forms.Button()
        Me.dispTotal = New System.Windows.Forms.TextBox()
        Me.LabelTot = New System.Windows.Forms.Label()
        Me.Btn_Equals = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_SYS_GEMAT = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_SYS_ATBASH = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_SYS_MENATZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_SYS_MISPAR_K = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.GemSysStat = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.bravilinStatusLink = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.StatusStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'uText1
        '
        Me.uText1.AcceptsReturn = True
        Me.uText1.Font = New System.Drawing.Font("Times New Roman", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.uText1.Location = New System.Drawing.Point(108, 50)
        Me.uText1.Name = "uText1"
        Me.uText1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.uText1.Size = New System.Drawing.Size(392, 34)
        Me.uText1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(343, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Enter Text"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(506, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 29)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "1"
        '
        'Btn_Calc1
        '
        Me.Btn_Calc1.Location = New System.Drawing.Point(12, 49)
        Me.Btn_Calc1.Name = "Btn_Calc1"
        Me.Btn_Calc1.Size = New System.Drawing.Size(75, 35)
        Me.Btn_Calc1.TabIndex = 3
        Me.Btn_Calc1.Text = "Calculate"
        Me.Btn_Calc1.UseVisualStyleBackColor = True
        '
        'GemDisp1
        '
        Me.GemDisp1.Location = New System.Drawing.Point(266, 90)
        Me.GemDisp1.Name = "GemDisp1"
        Me.GemDisp1.ReadOnly = True
        Me.GemDisp1.Size = New System.Drawing.Size(143, 22)
        Me.GemDisp1.TabIndex = 4
        '
        'LabelGemat1
        '
        Me.LabelGemat1.AutoSize = True
        Me.LabelGemat1.Location = New System.Drawing.Point(194, 93)
        Me.LabelGemat1.Name = "LabelGemat1"
        Me.LabelGemat1.Size = New System.Drawing.Size(66, 17)
        Me.LabelGemat1.TabIndex = 5
        Me.LabelGemat1.Text = "Gematria"
        '
        'LabelGemat2
        '
        Me.LabelGemat2.AutoSize = True
        Me.LabelGemat2.Location = New System.Drawing.Point(194, 214)
        Me.LabelGemat2.Name = "LabelGemat2"
        Me.LabelGemat2.Size = New System.Drawing.Size(66, 17)
        Me.LabelGemat2.TabIndex = 11
        Me.LabelGemat2.Text = "Gematria"
        '
        'GemDisp2
        '
        Me.GemDisp2.Location = New System.Drawing.Point(266, 211)
        Me.GemDisp2.Name = "GemDisp2"
        Me.GemDisp2.ReadOnly = True
        Me.GemDisp2.Size = New System.Drawing.Size(143, 22)
        Me.GemDisp2.TabIndex = 10
        '
        'Btn_Calc2
        '
        Me.Btn_Calc2.Location = New System.Drawing.Point(12, 170)
        Me.Btn_Calc2.Name = "Btn_Calc2"
        Me.Btn_Calc2.Size = New System.Drawing.Size(75, 35)
        Me.Btn_Calc2.TabIndex = 9
        Me.Btn_Calc2.Text = "Calculate"
        Me.Btn_Calc2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(506, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 29)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(343, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Enter Text"
        '
        'uText2
        '
        Me.uText2.AcceptsReturn = True
        Me.uText2.Font = New System.Drawing.Font("Times New Roman", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uText2.Location = New System.Drawing.Point(108, 171)
        Me.uText2.Name = "uText2"
        Me.uText2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.uText2.Size = New System.Drawing.Size(392, 34)
        Me.uText2.TabIndex = 6
        '
        'Btn_Add
        '
        Me.Btn_Add.Location = New System.Drawing.Point(442, 93)
        Me.Btn_Add.Name = "Btn_Add"
        Me.Btn_Add.Size = New System.Drawing.Size(27, 30)
        Me.Btn_Add.TabIndex = 12
        Me.Btn_Add.Text = "+"
        Me.Btn_Add.UseVisualStyleBackColor = True
        '
        'Btn_Multiply
        '
        Me.Btn_Multiply.Location = New System.Drawing.Point(442, 120)
        Me.Btn_Multiply.Name = "Btn_Multiply"
        Me.Btn_Multiply.Size = New System.Drawing.Size(27, 28)
        Me.Btn_Multiply.TabIndex = 13
        Me.Btn_Multiply.Text = "X"
        Me.Btn_Multiply.UseVisualStyleBackColor = True
        '
        'Btn_Subtract
        '
        Me.Btn_Subtract.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Subtract.Location = New System.Drawing.Point(466, 93)
        Me.Btn_Subtract.Name = "Btn_Subtract"
        Me.Btn_Subtract.Size = New System.Drawing.Size(26, 30)
        Me.Btn_Subtract.TabIndex = 14
        Me.Btn_Subtract.Text = "-"
        Me.Btn_Subtract.UseVisualStyleBackColor = True
        '
        'Btn_Divide
        '
        Me.Btn_Divide.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Divide.Location = New System.Drawing.Point(466, 120)
        Me.Btn_Divide.Name = "Btn_Divide"
        Me.Btn_Divide.Size = New System.Drawing.Size(26, 28)
        Me.Btn_Divide.TabIndex = 15
        Me.Btn_Divide.Text = "÷"
        Me.Btn_Divide.UseVisualStyleBackColor = True
        '
        'dispTotal
        '
        Me.dispTotal.Location = New System.Drawing.Point(207, 263)
        Me.dispTotal.Name = "dispTotal"
        Me.dispTotal.ReadOnly = True
        Me.dispTotal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.dispTotal.Size = New System.Drawing.Size(293, 22)
        Me.dispTotal.TabIndex = 16
        '
        'LabelTot
        '
        Me.LabelTot.AutoSize = True
        Me.LabelTot.Location = New System.Drawing.Point(157, 266)
        Me.LabelTot.Name = "LabelTot"
        Me.LabelTot.Size = New System.Drawing.Size(44, 17)
        Me.LabelTot.TabIndex = 17
        Me.LabelTot.Text = "Total:"
        '
        'Btn_Equals
        '
        Me.Btn_Equals.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Equals.Location = New System.Drawing.Point(513, 257)
        Me.Btn_Equals.Name = "Btn_Equals"
        Me.Btn_Equals.Size = New System.Drawing.Size(34, 34)
        Me.Btn_Equals.TabIndex = 18
        Me.Btn_Equals.Text = "="
        Me.Btn_Equals.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SystemToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(570, 26)
        Me.MenuStrip1.TabIndex = 19
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(40, 22)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'SystemToolStripMenuItem
        '
        Me.SystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU_SYS_GEMAT, Me.MENU_SYS_ATBASH, Me.MENU_SYS_MENATZ, Me.MENU_SYS_MISPAR_K})
        Me.SystemToolStripMenuItem.Name = "SystemToolStripMenuItem"
        Me.SystemToolStripMenuItem.Size = New System.Drawing.Size(69, 22)
        Me.SystemToolStripMenuItem.Text = "&System"
        '
        'MENU_SYS_GEMAT
        '
        Me.MENU_SYS_GEMAT.Checked = True
        Me.MENU_SYS_GEMAT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MENU_SYS_GEMAT.Name = "MENU_SYS_GEMAT"
        Me.MENU_SYS_GEMAT.Size = New System.Drawing.Size(219, 22)
        Me.MENU_SYS_GEMAT.Text = "&Simple Gematria"
        '
        'MENU_SYS_ATBASH
        '
        Me.MENU_SYS_ATBASH.Name = "MENU_SYS_ATBASH"
        Me.MENU_SYS_ATBASH.Size = New System.Drawing.Size(219, 22)
        Me.MENU_SYS_ATBASH.Text = "&Atbash Gematria"
        '
        'MENU_SYS_MENATZ
        '
        Me.MENU_SYS_MENATZ.Name = "MENU_SYS_MENATZ"
        Me.MENU_SYS_MENATZ.Size = New System.Drawing.Size(219, 22)
        Me.MENU_SYS_MENATZ.Text = "&Menatzpach Gematria"
        '
        'MENU_SYS_MISPAR_K
        '
        Me.MENU_SYS_MISPAR_K.Name = "MENU_SYS_MISPAR_K"
        Me.MENU_SYS_MISPAR_K.Size = New System.Drawing.Size(219, 22)
        Me.MENU_SYS_MISPAR_K.Text = "Mispar &Koton"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(48, 22)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GemSysStat})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 304)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusStrip1.Size = New System.Drawing.Size(570, 23)
        Me.StatusStrip1.TabIndex = 20
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'GemSysStat
        '
        Me.GemSysStat.Name = "GemSysStat"
        Me.GemSysStat.Size = New System.Drawing.Size(113, 18)
        Me.GemSysStat.Text = "Simple Gematria"
        '
        'StatusStrip2
        '
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bravilinStatusLink})
        Me.StatusStrip2.Location = New System.Drawing.Point(0, 327)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Size = New System.Drawing.Size(570, 23)
        Me.StatusStrip2.TabIndex = 21
        Me.StatusStrip2.Text = "StatusStrip2"
        '
        'bravilinStatusLink
        '
        Me.bravilinStatusLink.IsLink = True
        Me.bravilinStatusLink.Name = "bravilinStatusLink"
        Me.bravilinStatusLink.Size = New System.Drawing.Size(99, 18)
        Me.bravilinStatusLink.Text = "melladex.example"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 350)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.StatusStrip2)
        Me.Controls.Add(Me.Btn_Equals)
        Me.Controls.Add(Me.LabelTot)
        Me.Controls.Add(Me.dispTotal)
        Me.Controls.Add(Me.Btn_Divide)
        Me.Controls.Add(Me.Btn_Subtract)
        Me.Controls.Add(Me.Btn_Multiply)
        Me.Controls.Add(Me.Btn_Add)
        Me.Controls.Add(Me.LabelGemat2)
        Me.Controls.Add(Me.GemDisp2)
        Me.Controls.Add(Me.Btn_Calc2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.uText2)
        Me.Controls.Add(Me.LabelGemat1)
        Me.Controls.Add(Me.GemDisp1)
        Me.Controls.Add(Me.Btn_Calc1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.uText1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "Gematrion"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uText1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Calc1 As System.Windows.Forms.Button
    Friend WithEvents GemDisp1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelGemat1 As System.Windows.Forms.Label
    Friend WithEvents LabelGemat2 As System.Windows.Forms.Label
    Friend WithEvents GemDisp2 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Calc2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents uText2 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Add As System.Windows.Forms.Button
    Friend WithEvents Btn_Multiply As System.Windows.Forms.Button
    Friend WithEvents Btn_Subtract As System.Windows.Forms.Button
    Friend WithEvents Btn_Divide As System.Windows.Forms.Button
    Friend WithEvents dispTotal As System.Windows.Forms.TextBox
    Friend WithEvents LabelTot As System.Windows.Forms.Label
    Friend WithEvents Btn_Equals As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_SYS_GEMAT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_SYS_ATBASH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_SYS_MENATZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_SYS_MISPAR_K As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GemSysStat As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip2 As System.Windows.Forms.StatusStrip
    Friend WithEvents bravilinStatusLink As System.Windows.Forms.ToolStripStatusLabel

End Class
