<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EF23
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EF23))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OToP = New System.Windows.Forms.CheckBox()
        Me.iHeight = New System.Windows.Forms.Label()
        Me.MoMe = New System.Windows.Forms.Label()
        Me.iMini = New System.Windows.Forms.Button()
        Me.iClear = New System.Windows.Forms.Label()
        Me.iExit = New System.Windows.Forms.Button()
        Me.iMainCat = New System.Windows.Forms.ComboBox()
        Me.iDEFs = New System.Windows.Forms.Label()
        Me.iMem = New System.Windows.Forms.Label()
        Me.iSubCat = New System.Windows.Forms.ComboBox()
        Me.iCat = New System.Windows.Forms.ComboBox()
        Me.iLMR2 = New System.Windows.Forms.Button()
        Me.iField2 = New System.Windows.Forms.ComboBox()
        Me.iLMR3 = New System.Windows.Forms.Button()
        Me.iField3 = New System.Windows.Forms.ComboBox()
        Me.iLMR4 = New System.Windows.Forms.Button()
        Me.iField4 = New System.Windows.Forms.ComboBox()
        Me.iLMR1 = New System.Windows.Forms.Button()
        Me.iField1 = New System.Windows.Forms.ComboBox()
        Me.iPrint = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'OToP
        '
        Me.OToP.Checked = True
        Me.OToP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OToP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OToP.Location = New System.Drawing.Point(9, 3)
        Me.OToP.Name = "OToP"
        Me.OToP.Size = New System.Drawing.Size(16, 18)
        Me.OToP.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.OToP, "On Top")
        Me.OToP.UseVisualStyleBackColor = True
        '
        'iHeight
        '
        Me.iHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.iHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iHeight.ForeColor = System.Drawing.Color.White
        Me.iHeight.Location = New System.Drawing.Point(70, 0)
        Me.iHeight.Name = "iHeight"
        Me.iHeight.Size = New System.Drawing.Size(15, 17)
        Me.iHeight.TabIndex = 2
        Me.iHeight.Text = "="
        Me.iHeight.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.iHeight, "Hide/Show Fields")
        '
        'MoMe
        '
        Me.MoMe.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MoMe.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.MoMe.ForeColor = System.Drawing.Color.Cyan
        Me.MoMe.Location = New System.Drawing.Point(87, 0)
        Me.MoMe.Name = "MoMe"
        Me.MoMe.Size = New System.Drawing.Size(150, 18)
        Me.MoMe.TabIndex = 3
        Me.MoMe.Text = "Easy Fields v23"
        Me.MoMe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.MoMe, "Move Me")
        '
        'iMini
        '
        Me.iMini.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.iMini.BackgroundImage = CType(resources.GetObject("iMini.BackgroundImage"), System.Drawing.Image)
        Me.iMini.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.iMini.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.iMini.Location = New System.Drawing.Point(261, 0)
        Me.iMini.Name = "iMini"
        Me.iMini.Size = New System.Drawing.Size(19, 17)
        Me.iMini.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.iMini, "Minimize")
        Me.iMini.UseVisualStyleBackColor = True
        '
        'iClear
        '
        Me.iClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.iClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iClear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.iClear.Location = New System.Drawing.Point(25, 0)
        Me.iClear.Name = "iClear"
        Me.iClear.Size = New System.Drawing.Size(43, 17)
        Me.iClear.TabIndex = 2
        Me.iClear.Text = "Clear"
        Me.iClear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.iClear, "L=Clear Fields/M=Upgrade Old")
        '
        'iExit
        '
        Me.iExit.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.iExit.BackgroundImage = CType(resources.GetObject("iExit.BackgroundImage"), System.Drawing.Image)
        Me.iExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.iExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.iExit.Location = New System.Drawing.Point(283, 0)
        Me.iExit.Name = "iExit"
        Me.iExit.Size = New System.Drawing.Size(19, 17)
        Me.iExit.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.iExit, "Exit")
        Me.iExit.UseVisualStyleBackColor = True
        '
        'iMainCat
        '
        Me.iMainCat.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.iMainCat.DropDownWidth = 320
        Me.iMainCat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iMainCat.ForeColor = System.Drawing.Color.White
        Me.iMainCat.FormattingEnabled = True
        Me.iMainCat.Location = New System.Drawing.Point(349, -3)
        Me.iMainCat.MaxDropDownItems = 20
        Me.iMainCat.Name = "iMainCat"
        Me.iMainCat.Size = New System.Drawing.Size(290, 23)
        Me.iMainCat.Sorted = True
        Me.iMainCat.TabIndex = 5
        Me.iMainCat.Text = "MainCat"
        Me.ToolTip1.SetToolTip(Me.iMainCat, "Main Category")
        '
        'iDEFs
        '
        Me.iDEFs.BackColor = System.Drawing.Color.Maroon
        Me.iDEFs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iDEFs.ForeColor = System.Drawing.Color.Yellow
        Me.iDEFs.Location = New System.Drawing.Point(304, 0)
        Me.iDEFs.Name = "iDEFs"
        Me.iDEFs.Size = New System.Drawing.Size(43, 18)
        Me.iDEFs.TabIndex = 2
        Me.iDEFs.Text = "DEFs"
        Me.iDEFs.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.iDEFs, "LSave DEFs/MCopyMP/RShowMP")
        '
        'iMem
        '
        Me.iMem.BackColor = System.Drawing.Color.RoyalBlue
        Me.iMem.Location = New System.Drawing.Point(240, 0)
        Me.iMem.Name = "iMem"
        Me.iMem.Size = New System.Drawing.Size(17, 17)
        Me.iMem.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.iMem, "What's in memory")
        '
        'iSubCat
        '
        Me.iSubCat.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.iSubCat.DropDownWidth = 320
        Me.iSubCat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iSubCat.ForeColor = System.Drawing.Color.White
        Me.iSubCat.FormattingEnabled = True
        Me.iSubCat.Location = New System.Drawing.Point(641, -3)
        Me.iSubCat.MaxDropDownItems = 20
        Me.iSubCat.Name = "iSubCat"
        Me.iSubCat.Size = New System.Drawing.Size(244, 23)
        Me.iSubCat.Sorted = True
        Me.iSubCat.TabIndex = 5
        Me.iSubCat.Text = "SubCat"
        Me.ToolTip1.SetToolTip(Me.iSubCat, "SubCat")
        '
        'iCat
        '
        Me.iCat.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.iCat.DropDownWidth = 320
        Me.iCat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iCat.ForeColor = System.Drawing.Color.White
        Me.iCat.FormattingEnabled = True
        Me.iCat.Location = New System.Drawing.Point(888, -3)
        Me.iCat.MaxDropDownItems = 20
        Me.iCat.Name = "iCat"
        Me.iCat.Size = New System.Drawing.Size(244, 23)
        Me.iCat.Sorted = True
        Me.iCat.TabIndex = 5
        Me.iCat.Text = "Cat"
        Me.ToolTip1.SetToolTip(Me.iCat, "Category")
        '
        'iLMR2
        '
        Me.iLMR2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.iLMR2.BackgroundImage = CType(resources.GetObject("iLMR2.BackgroundImage"), System.Drawing.Image)
        Me.iLMR2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.iLMR2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.iLMR2.Location = New System.Drawing.Point(0, -1)
        Me.iLMR2.Name = "iLMR2"
        Me.iLMR2.Size = New System.Drawing.Size(19, 25)
        Me.iLMR2.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.iLMR2, "LCopy/MClear/RPaste")
        Me.iLMR2.UseVisualStyleBackColor = True
        '
        'iField2
        '
        Me.iField2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.iField2.DropDownWidth = 320
        Me.iField2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iField2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iField2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.iField2.FormattingEnabled = True
        Me.iField2.Location = New System.Drawing.Point(20, 0)
        Me.iField2.MaxDropDownItems = 20
        Me.iField2.Name = "iField2"
        Me.iField2.Size = New System.Drawing.Size(260, 23)
        Me.iField2.TabIndex = 5
        Me.iField2.Text = "Field1"
        Me.ToolTip1.SetToolTip(Me.iField2, "Field2")
        '
        'iLMR3
        '
        Me.iLMR3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.iLMR3.BackgroundImage = CType(resources.GetObject("iLMR3.BackgroundImage"), System.Drawing.Image)
        Me.iLMR3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.iLMR3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.iLMR3.Location = New System.Drawing.Point(0, -1)
        Me.iLMR3.Name = "iLMR3"
        Me.iLMR3.Size = New System.Drawing.Size(19, 25)
        Me.iLMR3.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.iLMR3, "LCopy/MClear/RPaste")
        Me.iLMR3.UseVisualStyleBackColor = True
        '
        'iField3
        '
        Me.iField3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.iField3.DropDownWidth = 320
        Me.iField3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iField3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iField3.ForeColor = System.Drawing.Color.Green
        Me.iField3.FormattingEnabled = True
        Me.iField3.Location = New System.Drawing.Point(20, 0)
        Me.iField3.MaxDropDownItems = 20
        Me.iField3.Name = "iField3"
        Me.iField3.Size = New System.Drawing.Size(260, 23)
        Me.iField3.TabIndex = 5
        Me.iField3.Text = "Field1"
        Me.ToolTip1.SetToolTip(Me.iField3, "Field3")
        '
        'iLMR4
        '
        Me.iLMR4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.iLMR4.BackgroundImage = CType(resources.GetObject("iLMR4.BackgroundImage"), System.Drawing.Image)
        Me.iLMR4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.iLMR4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.iLMR4.Location = New System.Drawing.Point(0, -1)
        Me.iLMR4.Name = "iLMR4"
        Me.iLMR4.Size = New System.Drawing.Size(19, 25)
        Me.iLMR4.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.iLMR4, "LCopy/MClear/RPaste")
        Me.iLMR4.UseVisualStyleBackColor = True
        '
        'iField4
        '
        Me.iField4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.iField4.DropDownWidth = 320
        Me.iField4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iField4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iField4.ForeColor = System.Drawing.Color.Teal
        Me.iField4.FormattingEnabled = True
        Me.iField4.Location = New System.Drawing.Point(20, 0)
        Me.iField4.MaxDropDownItems = 20
        Me.iField4.Name = "iField4"
        Me.iField4.Size = New System.Drawing.Size(260, 23)
        Me.iField4.TabIndex = 5
        Me.iField4.Text = "Field1"
        Me.ToolTip1.SetToolTip(Me.iField4, "Field4")
        '
        'iLMR1
        '
        Me.iLMR1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.iLMR1.BackgroundImage = CType(resources.GetObject("iLMR1.BackgroundImage"), System.Drawing.Image)
        Me.iLMR1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.iLMR1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.iLMR1.Location = New System.Drawing.Point(0, -1)
        Me.iLMR1.Name = "iLMR1"
        Me.iLMR1.Size = New System.Drawing.Size(19, 25)
        Me.iLMR1.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.iLMR1, "LCopy/MClear/RPaste")
        Me.iLMR1.UseVisualStyleBackColor = True
        '
        'iField1
        '
        Me.iField1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.iField1.DropDownWidth = 320
        Me.iField1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iField1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iField1.ForeColor = System.Drawing.Color.Maroon
        Me.iField1.FormattingEnabled = True
        Me.iField1.Location = New System.Drawing.Point(20, 0)
        Me.iField1.MaxDropDownItems = 20
        Me.iField1.Name = "iField1"
        Me.iField1.Size = New System.Drawing.Size(260, 23)
        Me.iField1.TabIndex = 5
        Me.iField1.Text = "Field1"
        Me.ToolTip1.SetToolTip(Me.iField1, "Field1")
        '
        'iPrint
        '
        Me.iPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.iPrint.FlatAppearance.BorderSize = 0
        Me.iPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iPrint.Location = New System.Drawing.Point(-1, 0)
        Me.iPrint.Name = "iPrint"
        Me.iPrint.Size = New System.Drawing.Size(8, 46)
        Me.iPrint.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.iPrint, "All Fields Search")
        Me.iPrint.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.iLMR2)
        Me.Panel1.Controls.Add(Me.iField2)
        Me.Panel1.Location = New System.Drawing.Point(290, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(280, 25)
        Me.Panel1.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.iLMR3)
        Me.Panel2.Controls.Add(Me.iField3)
        Me.Panel2.Location = New System.Drawing.Point(571, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(280, 25)
        Me.Panel2.TabIndex = 6
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.iLMR4)
        Me.Panel3.Controls.Add(Me.iField4)
        Me.Panel3.Location = New System.Drawing.Point(852, 21)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(280, 25)
        Me.Panel3.TabIndex = 6
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.iLMR1)
        Me.Panel4.Controls.Add(Me.iField1)
        Me.Panel4.Location = New System.Drawing.Point(9, 22)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(280, 25)
        Me.Panel4.TabIndex = 6
        '
        'EF23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1135, 80)
        Me.Controls.Add(Me.iPrint)
        Me.Controls.Add(Me.iMem)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.iCat)
        Me.Controls.Add(Me.iSubCat)
        Me.Controls.Add(Me.iMainCat)
        Me.Controls.Add(Me.iExit)
        Me.Controls.Add(Me.iMini)
        Me.Controls.Add(Me.MoMe)
        Me.Controls.Add(Me.iDEFs)
        Me.Controls.Add(Me.iClear)
        Me.Controls.Add(Me.iHeight)
        Me.Controls.Add(Me.OToP)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "EF23"
        Me.Text = "Form1"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(6, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OToP As System.Windows.Forms.CheckBox
    Friend WithEvents iHeight As System.Windows.Forms.Label
    Friend WithEvents MoMe As System.Windows.Forms.Label
    Friend WithEvents iMini As System.Windows.Forms.Button
    Friend WithEvents iClear As System.Windows.Forms.Label
    Friend WithEvents iExit As System.Windows.Forms.Button
    Friend WithEvents iDEFs As System.Windows.Forms.Label
    Friend WithEvents iMainCat As System.Windows.Forms.ComboBox
    Friend WithEvents iSubCat As System.Windows.Forms.ComboBox
    Friend WithEvents iCat As System.Windows.Forms.ComboBox
    Friend WithEvents iLMR2 As System.Windows.Forms.Button
    Friend WithEvents iField2 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents iLMR3 As System.Windows.Forms.Button
    Friend WithEvents iField3 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents iLMR4 As System.Windows.Forms.Button
    Friend WithEvents iField4 As System.Windows.Forms.ComboBox
    Friend WithEvents iMem As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents iLMR1 As System.Windows.Forms.Button
    Friend WithEvents iField1 As System.Windows.Forms.ComboBox
    Friend WithEvents iPrint As System.Windows.Forms.Button

End Class
