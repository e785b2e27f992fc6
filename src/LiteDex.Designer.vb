<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LiteDex
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LiteDex))
        Me.imgPkmn = New System.Windows.Forms.PictureBox()
        Me.cmbPkmnList = New System.Windows.Forms.ComboBox()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblT = New System.Windows.Forms.Label()
        Me.lblW = New System.Windows.Forms.Label()
        Me.lblWeakness = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblHPlbl = New System.Windows.Forms.Label()
        Me.lblHP = New System.Windows.Forms.Label()
        Me.lblAttack = New System.Windows.Forms.Label()
        Me.lblAttacklbl = New System.Windows.Forms.Label()
        Me.lblDefense = New System.Windows.Forms.Label()
        Me.lblDefenselbl = New System.Windows.Forms.Label()
        Me.lblSpAttack = New System.Windows.Forms.Label()
        Me.lblSpAttacklbl = New System.Windows.Forms.Label()
        Me.lblSpDefense = New System.Windows.Forms.Label()
        Me.lblSpDefenselbl = New System.Windows.Forms.Label()
        Me.lblSpeed = New System.Windows.Forms.Label()
        Me.lblSpeedlbl = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblTotallbl = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lstAttacks = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnEvo = New System.Windows.Forms.Button()
        CType(Me.imgPkmn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgPkmn
        '
        Me.imgPkmn.ErrorImage = CType(resources.GetObject("imgPkmn.ErrorImage"), System.Drawing.Image)
        Me.imgPkmn.Image = CType(resources.GetObject("imgPkmn.Image"), System.Drawing.Image)
        Me.imgPkmn.ImageLocation = ""
        Me.imgPkmn.InitialImage = Nothing
        Me.imgPkmn.Location = New System.Drawing.Point(20, 26)
        Me.imgPkmn.Name = "imgPkmn"
        Me.imgPkmn.Size = New System.Drawing.Size(80, 80)
        Me.imgPkmn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgPkmn.TabIndex = 1
        Me.imgPkmn.TabStop = False
        '
        'cmbPkmnList
        '
        Me.cmbPkmnList.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPkmnList.FormattingEnabled = True
        Me.cmbPkmnList.Location = New System.Drawing.Point(185, 42)
        Me.cmbPkmnList.Name = "cmbPkmnList"
        Me.cmbPkmnList.Size = New System.Drawing.Size(152, 21)
        Me.cmbPkmnList.TabIndex = 2
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(214, 65)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(185, 18)
        Me.lblType.TabIndex = 3
        '
        'lblT
        '
        Me.lblT.AutoSize = True
        Me.lblT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT.Location = New System.Drawing.Point(113, 65)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(41, 16)
        Me.lblT.TabIndex = 4
        Me.lblT.Text = "Type:"
        '
        'lblW
        '
        Me.lblW.AutoSize = True
        Me.lblW.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblW.Location = New System.Drawing.Point(115, 97)
        Me.lblW.Name = "lblW"
        Me.lblW.Size = New System.Drawing.Size(94, 16)
        Me.lblW.TabIndex = 6
        Me.lblW.Text = "Weakness(es):"
        '
        'lblWeakness
        '
        Me.lblWeakness.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeakness.Location = New System.Drawing.Point(214, 97)
        Me.lblWeakness.Name = "lblWeakness"
        Me.lblWeakness.Size = New System.Drawing.Size(123, 147)
        Me.lblWeakness.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(365, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 18)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Base Stats"
        '
        'lblHPlbl
        '
        Me.lblHPlbl.AutoSize = True
        Me.lblHPlbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHPlbl.Location = New System.Drawing.Point(366, 115)
        Me.lblHPlbl.Name = "lblHPlbl"
        Me.lblHPlbl.Size = New System.Drawing.Size(28, 16)
        Me.lblHPlbl.TabIndex = 8
        Me.lblHPlbl.Text = "HP:"
        '
        'lblHP
        '
        Me.lblHP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHP.Location = New System.Drawing.Point(445, 115)
        Me.lblHP.Name = "lblHP"
        Me.lblHP.Size = New System.Drawing.Size(40, 18)
        Me.lblHP.TabIndex = 9
        Me.lblHP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAttack
        '
        Me.lblAttack.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttack.Location = New System.Drawing.Point(445, 133)
        Me.lblAttack.Name = "lblAttack"
        Me.lblAttack.Size = New System.Drawing.Size(40, 18)
        Me.lblAttack.TabIndex = 11
        Me.lblAttack.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAttacklbl
        '
        Me.lblAttacklbl.AutoSize = True
        Me.lblAttacklbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttacklbl.Location = New System.Drawing.Point(366, 133)
        Me.lblAttacklbl.Name = "lblAttacklbl"
        Me.lblAttacklbl.Size = New System.Drawing.Size(48, 16)
        Me.lblAttacklbl.TabIndex = 10
        Me.lblAttacklbl.Text = "Attack:"
        '
        'lblDefense
        '
        Me.lblDefense.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefense.Location = New System.Drawing.Point(445, 151)
        Me.lblDefense.Name = "lblDefense"
        Me.lblDefense.Size = New System.Drawing.Size(40, 18)
        Me.lblDefense.TabIndex = 13
        Me.lblDefense.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefenselbl
        '
        Me.lblDefenselbl.AutoSize = True
        Me.lblDefenselbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefenselbl.Location = New System.Drawing.Point(366, 151)
        Me.lblDefenselbl.Name = "lblDefenselbl"
        Me.lblDefenselbl.Size = New System.Drawing.Size(59, 16)
        Me.lblDefenselbl.TabIndex = 12
        Me.lblDefenselbl.Text = "Defense:"
        '
        'lblSpAttack
        '
        Me.lblSpAttack.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpAttack.Location = New System.Drawing.Point(445, 169)
        Me.lblSpAttack.Name = "lblSpAttack"
        Me.lblSpAttack.Size = New System.Drawing.Size(40, 18)
        Me.lblSpAttack.TabIndex = 15
        Me.lblSpAttack.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSpAttacklbl
        '
        Me.lblSpAttacklbl.AutoSize = True
        Me.lblSpAttacklbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpAttacklbl.Location = New System.Drawing.Point(366, 169)
        Me.lblSpAttacklbl.Name = "lblSpAttacklbl"
        Me.lblSpAttacklbl.Size = New System.Drawing.Size(71, 16)
        Me.lblSpAttacklbl.TabIndex = 14
        Me.lblSpAttacklbl.Text = "Sp. Attack:"
        '
        'lblSpDefense
        '
        Me.lblSpDefense.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpDefense.Location = New System.Drawing.Point(445, 187)
        Me.lblSpDefense.Name = "lblSpDefense"
        Me.lblSpDefense.Size = New System.Drawing.Size(40, 18)
        Me.lblSpDefense.TabIndex = 17
        Me.lblSpDefense.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSpDefenselbl
        '
        Me.lblSpDefenselbl.AutoSize = True
        Me.lblSpDefenselbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpDefenselbl.Location = New System.Drawing.Point(366, 187)
        Me.lblSpDefenselbl.Name = "lblSpDefenselbl"
        Me.lblSpDefenselbl.Size = New System.Drawing.Size(82, 16)
        Me.lblSpDefenselbl.TabIndex = 16
        Me.lblSpDefenselbl.Text = "Sp. Defense:"
        '
        'lblSpeed
        '
        Me.lblSpeed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed.Location = New System.Drawing.Point(445, 205)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.Size = New System.Drawing.Size(40, 18)
        Me.lblSpeed.TabIndex = 19
        Me.lblSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSpeedlbl
        '
        Me.lblSpeedlbl.AutoSize = True
        Me.lblSpeedlbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeedlbl.Location = New System.Drawing.Point(366, 205)
        Me.lblSpeedlbl.Name = "lblSpeedlbl"
        Me.lblSpeedlbl.Size = New System.Drawing.Size(49, 16)
        Me.lblSpeedlbl.TabIndex = 18
        Me.lblSpeedlbl.Text = "Speed:"
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(445, 223)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(40, 18)
        Me.lblTotal.TabIndex = 21
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotallbl
        '
        Me.lblTotallbl.AutoSize = True
        Me.lblTotallbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotallbl.Location = New System.Drawing.Point(366, 223)
        Me.lblTotallbl.Name = "lblTotallbl"
        Me.lblTotallbl.Size = New System.Drawing.Size(73, 16)
        Me.lblTotallbl.TabIndex = 20
        Me.lblTotallbl.Text = "Total Base:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(495, 24)
        Me.MenuStrip1.TabIndex = 23
        Me.MenuStrip1.Text = "mnuMain"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1.Text = "&File"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'lstAttacks
        '
        Me.lstAttacks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAttacks.FormattingEnabled = True
        Me.lstAttacks.Location = New System.Drawing.Point(20, 158)
        Me.lstAttacks.Name = "lstAttacks"
        Me.lstAttacks.Size = New System.Drawing.Size(173, 134)
        Me.lstAttacks.TabIndex = 24
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(37, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 18)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Level-up/Egg Moves"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(51, 295)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Level - Attack (Type)"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(366, 33)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(82, 36)
        Me.btnSearch.TabIndex = 27
        Me.btnSearch.Text = "&Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'btnEvo
        '
        Me.btnEvo.Location = New System.Drawing.Point(356, 268)
        Me.btnEvo.Name = "btnEvo"
        Me.btnEvo.Size = New System.Drawing.Size(127, 27)
        Me.btnEvo.TabIndex = 28
        Me.btnEvo.Text = "Show &evolution path(s)"
        Me.btnEvo.UseVisualStyleBackColor = True
        '
        'LiteDex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(495, 315)
        Me.Controls.Add(Me.btnEvo)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstAttacks)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.lblTotallbl)
        Me.Controls.Add(Me.lblSpeed)
        Me.Controls.Add(Me.lblSpeedlbl)
        Me.Controls.Add(Me.lblSpDefense)
        Me.Controls.Add(Me.lblSpDefenselbl)
        Me.Controls.Add(Me.lblSpAttack)
        Me.Controls.Add(Me.lblSpAttacklbl)
        Me.Controls.Add(Me.lblDefense)
        Me.Controls.Add(Me.lblDefenselbl)
        Me.Controls.Add(Me.lblAttack)
        Me.Controls.Add(Me.lblAttacklbl)
        Me.Controls.Add(Me.lblHP)
        Me.Controls.Add(Me.lblHPlbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblW)
        Me.Controls.Add(Me.lblWeakness)
        Me.Controls.Add(Me.lblT)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.cmbPkmnList)
        Me.Controls.Add(Me.imgPkmn)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "LiteDex"
        Me.Text = "LiteDex v0.8b"
        CType(Me.imgPkmn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents imgPkmn As System.Windows.Forms.PictureBox
    Friend WithEvents cmbPkmnList As System.Windows.Forms.ComboBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblT As System.Windows.Forms.Label
    Friend WithEvents lblW As System.Windows.Forms.Label
    Friend WithEvents lblWeakness As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblHPlbl As System.Windows.Forms.Label
    Friend WithEvents lblHP As System.Windows.Forms.Label
    Friend WithEvents lblAttack As System.Windows.Forms.Label
    Friend WithEvents lblAttacklbl As System.Windows.Forms.Label
    Friend WithEvents lblDefense As System.Windows.Forms.Label
    Friend WithEvents lblDefenselbl As System.Windows.Forms.Label
    Friend WithEvents lblSpAttack As System.Windows.Forms.Label
    Friend WithEvents lblSpAttacklbl As System.Windows.Forms.Label
    Friend WithEvents lblSpDefense As System.Windows.Forms.Label
    Friend WithEvents lblSpDefenselbl As System.Windows.Forms.Label
    Friend WithEvents lblSpeed As System.Windows.Forms.Label
    Friend WithEvents lblSpeedlbl As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblTotallbl As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstAttacks As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnEvo As System.Windows.Forms.Button

End Class
