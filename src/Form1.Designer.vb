<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.lblBps = New System.Windows.Forms.Label()
        Me.lblBux = New System.Windows.Forms.Label()
        Me.tmrBux = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSave = New System.Windows.Forms.Timer(Me.components)
        Me.btnUpIP = New System.Windows.Forms.Button()
        Me.btnUPIO = New System.Windows.Forms.Button()
        Me.btnUpC = New System.Windows.Forms.Button()
        Me.btnUpSP = New System.Windows.Forms.Button()
        Me.btnVil = New System.Windows.Forms.Button()
        Me.btnMines = New System.Windows.Forms.Button()
        Me.btnCart = New System.Windows.Forms.Button()
        Me.btnOre = New System.Windows.Forms.Button()
        Me.btnPic = New System.Windows.Forms.Button()
        Me.btnBreak = New System.Windows.Forms.Button()
        Me.lblClick = New System.Windows.Forms.Label()
        Me.lblReset = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblBps
        '
        Me.lblBps.AutoSize = True
        Me.lblBps.BackColor = System.Drawing.Color.Transparent
        Me.lblBps.Location = New System.Drawing.Point(116, 126)
        Me.lblBps.Name = "lblBps"
        Me.lblBps.Size = New System.Drawing.Size(37, 13)
        Me.lblBps.TabIndex = 4
        Me.lblBps.Text = "0 BPS"
        '
        'lblBux
        '
        Me.lblBux.AutoSize = True
        Me.lblBux.BackColor = System.Drawing.Color.Transparent
        Me.lblBux.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBux.Location = New System.Drawing.Point(114, 101)
        Me.lblBux.Name = "lblBux"
        Me.lblBux.Size = New System.Drawing.Size(67, 25)
        Me.lblBux.TabIndex = 5
        Me.lblBux.Text = "0 Bux"
        '
        'tmrBux
        '
        Me.tmrBux.Enabled = True
        Me.tmrBux.Interval = 10
        '
        'tmrSave
        '
        Me.tmrSave.Enabled = True
        Me.tmrSave.Interval = 10000
        '
        'btnUpIP
        '
        Me.btnUpIP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnUpIP.Enabled = False
        Me.btnUpIP.Image = Global.BlockClicker.My.Resources.Resources.tinyironpic
        Me.btnUpIP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUpIP.Location = New System.Drawing.Point(500, 132)
        Me.btnUpIP.Name = "btnUpIP"
        Me.btnUpIP.Size = New System.Drawing.Size(105, 55)
        Me.btnUpIP.TabIndex = 11
        Me.btnUpIP.Text = "Iron Pick" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost: 5000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2x Pickaxes"
        Me.btnUpIP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpIP.UseVisualStyleBackColor = True
        '
        'btnUPIO
        '
        Me.btnUPIO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnUPIO.Enabled = False
        Me.btnUPIO.Image = Global.BlockClicker.My.Resources.Resources.tinyiron
        Me.btnUPIO.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUPIO.Location = New System.Drawing.Point(500, 193)
        Me.btnUPIO.Name = "btnUPIO"
        Me.btnUPIO.Size = New System.Drawing.Size(105, 55)
        Me.btnUPIO.TabIndex = 10
        Me.btnUPIO.Text = "Iron Ore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost: 7500 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2x Ores"
        Me.btnUPIO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUPIO.UseVisualStyleBackColor = True
        '
        'btnUpC
        '
        Me.btnUpC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnUpC.Enabled = False
        Me.btnUpC.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnUpC.Image = Global.BlockClicker.My.Resources.Resources.tinycoal
        Me.btnUpC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUpC.Location = New System.Drawing.Point(500, 71)
        Me.btnUpC.Name = "btnUpC"
        Me.btnUpC.Size = New System.Drawing.Size(105, 55)
        Me.btnUpC.TabIndex = 9
        Me.btnUpC.Text = "Coal Ore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost: 2500" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2x Ores"
        Me.btnUpC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpC.UseVisualStyleBackColor = True
        '
        'btnUpSP
        '
        Me.btnUpSP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnUpSP.Enabled = False
        Me.btnUpSP.Image = Global.BlockClicker.My.Resources.Resources.tinystonepic
        Me.btnUpSP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUpSP.Location = New System.Drawing.Point(500, 11)
        Me.btnUpSP.Name = "btnUpSP"
        Me.btnUpSP.Size = New System.Drawing.Size(105, 54)
        Me.btnUpSP.TabIndex = 8
        Me.btnUpSP.Text = "Stone Pick" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost: 1000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2x Pickaxes"
        Me.btnUpSP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpSP.UseVisualStyleBackColor = True
        '
        'btnVil
        '
        Me.btnVil.Enabled = False
        Me.btnVil.Image = Global.BlockClicker.My.Resources.Resources.worker
        Me.btnVil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVil.Location = New System.Drawing.Point(313, 305)
        Me.btnVil.Name = "btnVil"
        Me.btnVil.Size = New System.Drawing.Size(157, 69)
        Me.btnVil.TabIndex = 7
        Me.btnVil.Text = "Buy a Worker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost: 130000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Owned: 0"
        Me.btnVil.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVil.UseVisualStyleBackColor = True
        '
        'btnMines
        '
        Me.btnMines.Enabled = False
        Me.btnMines.Image = Global.BlockClicker.My.Resources.Resources.cave
        Me.btnMines.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMines.Location = New System.Drawing.Point(313, 230)
        Me.btnMines.Name = "btnMines"
        Me.btnMines.Size = New System.Drawing.Size(157, 69)
        Me.btnMines.TabIndex = 6
        Me.btnMines.Text = "Buy a Mine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost: 12000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Owned: 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnMines.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMines.UseVisualStyleBackColor = True
        '
        'btnCart
        '
        Me.btnCart.Enabled = False
        Me.btnCart.Image = Global.BlockClicker.My.Resources.Resources.minecart1
        Me.btnCart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCart.Location = New System.Drawing.Point(313, 155)
        Me.btnCart.Name = "btnCart"
        Me.btnCart.Size = New System.Drawing.Size(157, 69)
        Me.btnCart.TabIndex = 3
        Me.btnCart.Text = "Buy Minecart" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost: 1100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Owned: 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnCart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCart.UseVisualStyleBackColor = True
        '
        'btnOre
        '
        Me.btnOre.Enabled = False
        Me.btnOre.Image = Global.BlockClicker.My.Resources.Resources.coal1
        Me.btnOre.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOre.Location = New System.Drawing.Point(313, 80)
        Me.btnOre.Name = "btnOre"
        Me.btnOre.Size = New System.Drawing.Size(157, 69)
        Me.btnOre.TabIndex = 2
        Me.btnOre.Text = "Better Ore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost: 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Owned: 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnOre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOre.UseVisualStyleBackColor = True
        '
        'btnPic
        '
        Me.btnPic.Enabled = False
        Me.btnPic.Image = Global.BlockClicker.My.Resources.Resources.Wooden_Pickaxe1
        Me.btnPic.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPic.Location = New System.Drawing.Point(313, 5)
        Me.btnPic.Name = "btnPic"
        Me.btnPic.Size = New System.Drawing.Size(157, 69)
        Me.btnPic.TabIndex = 1
        Me.btnPic.Text = "Upgrade Pickaxe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost: 15" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Owned: 0"
        Me.btnPic.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPic.UseVisualStyleBackColor = True
        '
        'btnBreak
        '
        Me.btnBreak.BackColor = System.Drawing.Color.Transparent
        Me.btnBreak.BackgroundImage = Global.BlockClicker.My.Resources.Resources.stone
        Me.btnBreak.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBreak.Location = New System.Drawing.Point(65, 155)
        Me.btnBreak.Name = "btnBreak"
        Me.btnBreak.Size = New System.Drawing.Size(163, 168)
        Me.btnBreak.TabIndex = 0
        Me.btnBreak.Text = "Mine"
        Me.btnBreak.UseVisualStyleBackColor = False
        '
        'lblClick
        '
        Me.lblClick.AutoSize = True
        Me.lblClick.BackColor = System.Drawing.Color.Transparent
        Me.lblClick.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClick.Location = New System.Drawing.Point(245, 250)
        Me.lblClick.Name = "lblClick"
        Me.lblClick.Size = New System.Drawing.Size(31, 24)
        Me.lblClick.TabIndex = 12
        Me.lblClick.Text = "+1"
        Me.lblClick.Visible = False
        '
        'lblReset
        '
        Me.lblReset.AutoSize = True
        Me.lblReset.Location = New System.Drawing.Point(598, 363)
        Me.lblReset.Name = "lblReset"
        Me.lblReset.Size = New System.Drawing.Size(86, 13)
        Me.lblReset.TabIndex = 13
        Me.lblReset.Text = "Reset User Data"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(609, 328)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Cheat"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.BlockClicker.My.Resources.Resources.background1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(687, 385)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblClick)
        Me.Controls.Add(Me.lblReset)
        Me.Controls.Add(Me.btnUpIP)
        Me.Controls.Add(Me.btnUPIO)
        Me.Controls.Add(Me.btnUpC)
        Me.Controls.Add(Me.btnUpSP)
        Me.Controls.Add(Me.btnVil)
        Me.Controls.Add(Me.btnMines)
        Me.Controls.Add(Me.lblBux)
        Me.Controls.Add(Me.lblBps)
        Me.Controls.Add(Me.btnCart)
        Me.Controls.Add(Me.btnOre)
        Me.Controls.Add(Me.btnPic)
        Me.Controls.Add(Me.btnBreak)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.Text = "ManiacMiner v1.0"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnBreak As Button
    Friend WithEvents btnPic As Button
    Friend WithEvents btnOre As Button
    Friend WithEvents btnCart As Button
    Friend WithEvents lblBps As Label
    Friend WithEvents lblBux As Label
    Friend WithEvents tmrBux As Timer
    Friend WithEvents btnMines As Button
    Friend WithEvents btnVil As Button
    Friend WithEvents tmrSave As Timer
    Friend WithEvents btnUpSP As Button
    Friend WithEvents btnUpC As Button
    Friend WithEvents btnUPIO As Button
    Friend WithEvents btnUpIP As Button
    Friend WithEvents lblClick As Label
    Friend WithEvents lblReset As Label
    Friend WithEvents Button1 As Button
End Class
