<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AllFields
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AllFields))
        Me.LB = New System.Windows.Forms.ListBox
        Me.MT = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'LB
        '
        Me.LB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LB.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB.ForeColor = System.Drawing.Color.Maroon
        Me.LB.FormattingEnabled = True
        Me.LB.IntegralHeight = False
        Me.LB.ItemHeight = 16
        Me.LB.Location = New System.Drawing.Point(0, 8)
        Me.LB.Name = "LB"
        Me.LB.ScrollAlwaysVisible = True
        Me.LB.Size = New System.Drawing.Size(800, 442)
        Me.LB.Sorted = True
        Me.LB.TabIndex = 0
        '
        'MT
        '
        Me.MT.BackColor = System.Drawing.Color.Indigo
        Me.MT.Dock = System.Windows.Forms.DockStyle.Top
        Me.MT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MT.FormattingEnabled = True
        Me.MT.IntegralHeight = False
        Me.MT.ItemHeight = 16
        Me.MT.Items.AddRange(New Object() {"Left Button: Select", "Middle Button: Go to...", "Right Button: Copy selection"})
        Me.MT.Location = New System.Drawing.Point(0, 0)
        Me.MT.Name = "MT"
        Me.MT.Size = New System.Drawing.Size(800, 5)
        Me.MT.TabIndex = 1
        '
        'AllFields
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.MT)
        Me.Controls.Add(Me.LB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AllFields"
        Me.Text = "AllFields"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB As System.Windows.Forms.ListBox
    Friend WithEvents MT As System.Windows.Forms.ListBox
End Class
