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
        Dim Label1 As System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Position = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TBurned = New System.Windows.Forms.Label()
        Me.Shop = New System.Windows.Forms.Button()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.ShopSign = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BurnValue = New System.Windows.Forms.Label()
        Me.IncreaseBurn = New System.Windows.Forms.Button()
        Me.BurnPrice = New System.Windows.Forms.Label()
        Me.SpeedPrice = New System.Windows.Forms.Label()
        Me.IncreaseSpeed = New System.Windows.Forms.Button()
        Me.SpeedValue = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MoreCash = New System.Windows.Forms.TextBox()
        Me.AddCash = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.maxall = New System.Windows.Forms.Button()
        Me.GensLabel = New System.Windows.Forms.Label()
        Me.IncreaseGens = New System.Windows.Forms.Button()
        Me.GenPrice = New System.Windows.Forms.Label()
        Me.WBurn = New System.Windows.Forms.Button()
        Me.WGens = New System.Windows.Forms.Button()
        Me.WSpeed = New System.Windows.Forms.Button()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.AddBurnVal = New System.Windows.Forms.Button()
        Me.AddSpeedVal = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.BurnValBox = New System.Windows.Forms.TextBox()
        Me.SpeedIncBox = New System.Windows.Forms.TextBox()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(255, 91)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(0, 13)
        Label1.TabIndex = 3
        '
        'Timer1
        '
        '
        'Position
        '
        Me.Position.AutoSize = True
        Me.Position.Location = New System.Drawing.Point(315, 59)
        Me.Position.Name = "Position"
        Me.Position.Size = New System.Drawing.Size(0, 13)
        Me.Position.TabIndex = 6
        '
        'Timer2
        '
        '
        'TBurned
        '
        Me.TBurned.AutoSize = True
        Me.TBurned.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TBurned.Location = New System.Drawing.Point(13, 13)
        Me.TBurned.Name = "TBurned"
        Me.TBurned.Size = New System.Drawing.Size(161, 25)
        Me.TBurned.TabIndex = 7
        Me.TBurned.Text = "T-Series Burnt: 0"
        '
        'Shop
        '
        Me.Shop.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Shop.Location = New System.Drawing.Point(18, 59)
        Me.Shop.Name = "Shop"
        Me.Shop.Size = New System.Drawing.Size(110, 45)
        Me.Shop.TabIndex = 8
        Me.Shop.Text = "Shop"
        Me.Shop.UseVisualStyleBackColor = True
        '
        'BackButton
        '
        Me.BackButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BackButton.Location = New System.Drawing.Point(18, 13)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(110, 40)
        Me.BackButton.TabIndex = 9
        Me.BackButton.Text = "Back"
        Me.BackButton.UseVisualStyleBackColor = True
        Me.BackButton.Visible = False
        '
        'ShopSign
        '
        Me.ShopSign.AutoSize = True
        Me.ShopSign.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ShopSign.Location = New System.Drawing.Point(276, 9)
        Me.ShopSign.Name = "ShopSign"
        Me.ShopSign.Size = New System.Drawing.Size(156, 54)
        Me.ShopSign.TabIndex = 10
        Me.ShopSign.Text = "SHOP"
        Me.ShopSign.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(413, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 11
        '
        'BurnValue
        '
        Me.BurnValue.AutoSize = True
        Me.BurnValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BurnValue.Location = New System.Drawing.Point(119, 104)
        Me.BurnValue.Name = "BurnValue"
        Me.BurnValue.Size = New System.Drawing.Size(94, 17)
        Me.BurnValue.TabIndex = 12
        Me.BurnValue.Text = "Burn Value: 1"
        Me.BurnValue.Visible = False
        '
        'IncreaseBurn
        '
        Me.IncreaseBurn.Location = New System.Drawing.Point(273, 104)
        Me.IncreaseBurn.Name = "IncreaseBurn"
        Me.IncreaseBurn.Size = New System.Drawing.Size(75, 23)
        Me.IncreaseBurn.TabIndex = 13
        Me.IncreaseBurn.Text = "Increase(+1)"
        Me.IncreaseBurn.UseVisualStyleBackColor = True
        Me.IncreaseBurn.Visible = False
        '
        'BurnPrice
        '
        Me.BurnPrice.AutoSize = True
        Me.BurnPrice.Location = New System.Drawing.Point(354, 109)
        Me.BurnPrice.Name = "BurnPrice"
        Me.BurnPrice.Size = New System.Drawing.Size(46, 13)
        Me.BurnPrice.TabIndex = 14
        Me.BurnPrice.Text = "Price:  5"
        Me.BurnPrice.Visible = False
        '
        'SpeedPrice
        '
        Me.SpeedPrice.AutoSize = True
        Me.SpeedPrice.Location = New System.Drawing.Point(357, 146)
        Me.SpeedPrice.Name = "SpeedPrice"
        Me.SpeedPrice.Size = New System.Drawing.Size(49, 13)
        Me.SpeedPrice.TabIndex = 16
        Me.SpeedPrice.Text = "Price: 38"
        Me.SpeedPrice.Visible = False
        '
        'IncreaseSpeed
        '
        Me.IncreaseSpeed.Location = New System.Drawing.Point(273, 136)
        Me.IncreaseSpeed.Name = "IncreaseSpeed"
        Me.IncreaseSpeed.Size = New System.Drawing.Size(75, 23)
        Me.IncreaseSpeed.TabIndex = 17
        Me.IncreaseSpeed.Text = "Increase(+1)"
        Me.IncreaseSpeed.UseVisualStyleBackColor = True
        Me.IncreaseSpeed.Visible = False
        '
        'SpeedValue
        '
        Me.SpeedValue.AutoSize = True
        Me.SpeedValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpeedValue.Location = New System.Drawing.Point(119, 136)
        Me.SpeedValue.Name = "SpeedValue"
        Me.SpeedValue.Size = New System.Drawing.Size(119, 17)
        Me.SpeedValue.TabIndex = 18
        Me.SpeedValue.Text = "Speed Modifier: 1"
        Me.SpeedValue.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(713, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "AdminMenu"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'MoreCash
        '
        Me.MoreCash.Location = New System.Drawing.Point(360, 321)
        Me.MoreCash.Name = "MoreCash"
        Me.MoreCash.Size = New System.Drawing.Size(100, 20)
        Me.MoreCash.TabIndex = 20
        Me.MoreCash.Visible = False
        '
        'AddCash
        '
        Me.AddCash.Location = New System.Drawing.Point(258, 321)
        Me.AddCash.Name = "AddCash"
        Me.AddCash.Size = New System.Drawing.Size(75, 23)
        Me.AddCash.TabIndex = 21
        Me.AddCash.Text = "Add Cash"
        Me.AddCash.UseVisualStyleBackColor = True
        Me.AddCash.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(10, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.download__1_
        Me.PictureBox1.Location = New System.Drawing.Point(413, 43)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(129, 202)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.https___blogs_images_forbes_com_dorothypomerantz_files_2011_09_Spongebob_squarepants
        Me.PictureBox2.Location = New System.Drawing.Point(548, 59)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(250, 382)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.giphy
        Me.PictureBox3.Location = New System.Drawing.Point(-10, 321)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(154, 136)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'maxall
        '
        Me.maxall.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.maxall.Location = New System.Drawing.Point(264, 369)
        Me.maxall.Name = "maxall"
        Me.maxall.Size = New System.Drawing.Size(168, 58)
        Me.maxall.TabIndex = 23
        Me.maxall.Text = "max all"
        Me.maxall.UseVisualStyleBackColor = True
        Me.maxall.Visible = False
        '
        'GensLabel
        '
        Me.GensLabel.AutoSize = True
        Me.GensLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GensLabel.Location = New System.Drawing.Point(119, 168)
        Me.GensLabel.Name = "GensLabel"
        Me.GensLabel.Size = New System.Drawing.Size(92, 17)
        Me.GensLabel.TabIndex = 24
        Me.GensLabel.Text = "Burn Gens: 0"
        Me.GensLabel.Visible = False
        '
        'IncreaseGens
        '
        Me.IncreaseGens.Location = New System.Drawing.Point(273, 165)
        Me.IncreaseGens.Name = "IncreaseGens"
        Me.IncreaseGens.Size = New System.Drawing.Size(75, 23)
        Me.IncreaseGens.TabIndex = 25
        Me.IncreaseGens.Text = "Buy(+1)"
        Me.IncreaseGens.UseVisualStyleBackColor = True
        Me.IncreaseGens.Visible = False
        '
        'GenPrice
        '
        Me.GenPrice.AutoSize = True
        Me.GenPrice.Location = New System.Drawing.Point(358, 175)
        Me.GenPrice.Name = "GenPrice"
        Me.GenPrice.Size = New System.Drawing.Size(61, 13)
        Me.GenPrice.TabIndex = 26
        Me.GenPrice.Text = "Price: 2351"
        Me.GenPrice.Visible = False
        '
        'WBurn
        '
        Me.WBurn.Location = New System.Drawing.Point(93, 104)
        Me.WBurn.Name = "WBurn"
        Me.WBurn.Size = New System.Drawing.Size(20, 23)
        Me.WBurn.TabIndex = 27
        Me.WBurn.Text = "??"
        Me.WBurn.UseVisualStyleBackColor = True
        Me.WBurn.Visible = False
        '
        'WGens
        '
        Me.WGens.Location = New System.Drawing.Point(93, 162)
        Me.WGens.Name = "WGens"
        Me.WGens.Size = New System.Drawing.Size(20, 23)
        Me.WGens.TabIndex = 28
        Me.WGens.Text = "??"
        Me.WGens.UseVisualStyleBackColor = True
        Me.WGens.Visible = False
        '
        'WSpeed
        '
        Me.WSpeed.Location = New System.Drawing.Point(93, 133)
        Me.WSpeed.Name = "WSpeed"
        Me.WSpeed.Size = New System.Drawing.Size(20, 23)
        Me.WSpeed.TabIndex = 29
        Me.WSpeed.Text = "??"
        Me.WSpeed.UseVisualStyleBackColor = True
        Me.WSpeed.Visible = False
        '
        'Timer3
        '
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(163, 404)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Add Cash"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'AddBurnVal
        '
        Me.AddBurnVal.Location = New System.Drawing.Point(258, 263)
        Me.AddBurnVal.Name = "AddBurnVal"
        Me.AddBurnVal.Size = New System.Drawing.Size(75, 23)
        Me.AddBurnVal.TabIndex = 31
        Me.AddBurnVal.Text = "Add Burn Value"
        Me.AddBurnVal.UseVisualStyleBackColor = True
        Me.AddBurnVal.Visible = False
        '
        'AddSpeedVal
        '
        Me.AddSpeedVal.Location = New System.Drawing.Point(258, 292)
        Me.AddSpeedVal.Name = "AddSpeedVal"
        Me.AddSpeedVal.Size = New System.Drawing.Size(75, 23)
        Me.AddSpeedVal.TabIndex = 32
        Me.AddSpeedVal.Text = "Add Speed"
        Me.AddSpeedVal.UseVisualStyleBackColor = True
        Me.AddSpeedVal.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(163, 340)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 33
        Me.Button5.Text = "Add Cash"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(163, 369)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 34
        Me.Button6.Text = "Add Cash"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'BurnValBox
        '
        Me.BurnValBox.Location = New System.Drawing.Point(361, 266)
        Me.BurnValBox.MaxLength = 8
        Me.BurnValBox.Name = "BurnValBox"
        Me.BurnValBox.Size = New System.Drawing.Size(100, 20)
        Me.BurnValBox.TabIndex = 35
        Me.BurnValBox.Visible = False
        '
        'SpeedIncBox
        '
        Me.SpeedIncBox.Location = New System.Drawing.Point(361, 295)
        Me.SpeedIncBox.Name = "SpeedIncBox"
        Me.SpeedIncBox.Size = New System.Drawing.Size(100, 20)
        Me.SpeedIncBox.TabIndex = 36
        Me.SpeedIncBox.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.SpeedIncBox)
        Me.Controls.Add(Me.BurnValBox)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.AddSpeedVal)
        Me.Controls.Add(Me.AddBurnVal)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.WSpeed)
        Me.Controls.Add(Me.WGens)
        Me.Controls.Add(Me.WBurn)
        Me.Controls.Add(Me.GenPrice)
        Me.Controls.Add(Me.IncreaseGens)
        Me.Controls.Add(Me.GensLabel)
        Me.Controls.Add(Me.maxall)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AddCash)
        Me.Controls.Add(Me.MoreCash)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SpeedValue)
        Me.Controls.Add(Me.IncreaseSpeed)
        Me.Controls.Add(Me.SpeedPrice)
        Me.Controls.Add(Me.BurnPrice)
        Me.Controls.Add(Me.IncreaseBurn)
        Me.Controls.Add(Me.BurnValue)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ShopSign)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.Shop)
        Me.Controls.Add(Me.TBurned)
        Me.Controls.Add(Me.Position)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Name = "Form1"
        Me.Text = "Burn T series Game!"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As Timer
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Position As Label
    Friend WithEvents Timer2 As Timer
    Friend WithEvents TBurned As Label
    Friend WithEvents Shop As Button
    Friend WithEvents BackButton As Button
    Friend WithEvents ShopSign As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BurnValue As Label
    Friend WithEvents IncreaseBurn As Button
    Friend WithEvents BurnPrice As Label
    Friend WithEvents SpeedPrice As Label
    Friend WithEvents IncreaseSpeed As Button
    Friend WithEvents SpeedValue As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents MoreCash As TextBox
    Friend WithEvents AddCash As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents maxall As Button
    Friend WithEvents GensLabel As Label
    Friend WithEvents GenPrice As Label
    Friend WithEvents WBurn As Button
    Friend WithEvents WGens As Button
    Friend WithEvents WSpeed As Button
    Friend WithEvents IncreaseGens As Button
    Friend WithEvents Timer3 As Timer
    Friend WithEvents Button2 As Button
    Friend WithEvents AddBurnVal As Button
    Friend WithEvents AddSpeedVal As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents BurnValBox As TextBox
    Friend WithEvents SpeedIncBox As TextBox
End Class
