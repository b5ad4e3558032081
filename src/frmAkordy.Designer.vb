<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAkordy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAkordy))
        Me.panAkord = New System.Windows.Forms.Panel()
        Me.cboAkordy = New System.Windows.Forms.ComboBox()
        Me.picNic5 = New System.Windows.Forms.PictureBox()
        Me.picNic4 = New System.Windows.Forms.PictureBox()
        Me.picNic3 = New System.Windows.Forms.PictureBox()
        Me.picNic2 = New System.Windows.Forms.PictureBox()
        Me.picNic1 = New System.Windows.Forms.PictureBox()
        Me.picPrst5 = New System.Windows.Forms.PictureBox()
        Me.picPrst2 = New System.Windows.Forms.PictureBox()
        Me.picNic0 = New System.Windows.Forms.PictureBox()
        Me.picBare = New System.Windows.Forms.PictureBox()
        Me.picPrst0 = New System.Windows.Forms.PictureBox()
        Me.picPrst4 = New System.Windows.Forms.PictureBox()
        Me.picPrst3 = New System.Windows.Forms.PictureBox()
        Me.picPrst1 = New System.Windows.Forms.PictureBox()
        Me.picStruny = New System.Windows.Forms.PictureBox()
        Me.panAkord.SuspendLayout()
        CType(Me.picNic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrst5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrst2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrst0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrst4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrst3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrst1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStruny, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panAkord
        '
        Me.panAkord.Controls.Add(Me.cboAkordy)
        Me.panAkord.Controls.Add(Me.picNic5)
        Me.panAkord.Controls.Add(Me.picNic4)
        Me.panAkord.Controls.Add(Me.picNic3)
        Me.panAkord.Controls.Add(Me.picNic2)
        Me.panAkord.Controls.Add(Me.picNic1)
        Me.panAkord.Controls.Add(Me.picPrst5)
        Me.panAkord.Controls.Add(Me.picPrst2)
        Me.panAkord.Controls.Add(Me.picNic0)
        Me.panAkord.Controls.Add(Me.picBare)
        Me.panAkord.Controls.Add(Me.picPrst0)
        Me.panAkord.Controls.Add(Me.picPrst4)
        Me.panAkord.Controls.Add(Me.picPrst3)
        Me.panAkord.Controls.Add(Me.picPrst1)
        Me.panAkord.Controls.Add(Me.picStruny)
        Me.panAkord.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panAkord.Location = New System.Drawing.Point(0, 0)
        Me.panAkord.Name = "panAkord"
        Me.panAkord.Size = New System.Drawing.Size(351, 384)
        Me.panAkord.TabIndex = 0
        '
        'cboAkordy
        '
        Me.cboAkordy.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cboAkordy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAkordy.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cboAkordy.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.cboAkordy.FormattingEnabled = True
        Me.cboAkordy.Location = New System.Drawing.Point(0, 346)
        Me.cboAkordy.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.cboAkordy.Name = "cboAkordy"
        Me.cboAkordy.Size = New System.Drawing.Size(351, 38)
        Me.cboAkordy.TabIndex = 0
        '
        'picNic5
        '
        Me.picNic5.BackColor = System.Drawing.Color.Transparent
        Me.picNic5.Image = CType(resources.GetObject("picNic5.Image"), System.Drawing.Image)
        Me.picNic5.Location = New System.Drawing.Point(311, 196)
        Me.picNic5.Margin = New System.Windows.Forms.Padding(0)
        Me.picNic5.Name = "picNic5"
        Me.picNic5.Size = New System.Drawing.Size(32, 32)
        Me.picNic5.TabIndex = 11
        Me.picNic5.TabStop = False
        Me.picNic5.Visible = False
        '
        'picNic4
        '
        Me.picNic4.BackColor = System.Drawing.Color.Transparent
        Me.picNic4.Image = CType(resources.GetObject("picNic4.Image"), System.Drawing.Image)
        Me.picNic4.Location = New System.Drawing.Point(311, 158)
        Me.picNic4.Margin = New System.Windows.Forms.Padding(0)
        Me.picNic4.Name = "picNic4"
        Me.picNic4.Size = New System.Drawing.Size(32, 32)
        Me.picNic4.TabIndex = 10
        Me.picNic4.TabStop = False
        Me.picNic4.Visible = False
        '
        'picNic3
        '
        Me.picNic3.BackColor = System.Drawing.Color.Transparent
        Me.picNic3.Image = CType(resources.GetObject("picNic3.Image"), System.Drawing.Image)
        Me.picNic3.Location = New System.Drawing.Point(311, 120)
        Me.picNic3.Margin = New System.Windows.Forms.Padding(0)
        Me.picNic3.Name = "picNic3"
        Me.picNic3.Size = New System.Drawing.Size(32, 32)
        Me.picNic3.TabIndex = 9
        Me.picNic3.TabStop = False
        Me.picNic3.Visible = False
        '
        'picNic2
        '
        Me.picNic2.BackColor = System.Drawing.Color.Transparent
        Me.picNic2.Image = CType(resources.GetObject("picNic2.Image"), System.Drawing.Image)
        Me.picNic2.Location = New System.Drawing.Point(311, 82)
        Me.picNic2.Margin = New System.Windows.Forms.Padding(0)
        Me.picNic2.Name = "picNic2"
        Me.picNic2.Size = New System.Drawing.Size(32, 32)
        Me.picNic2.TabIndex = 8
        Me.picNic2.TabStop = False
        Me.picNic2.Visible = False
        '
        'picNic1
        '
        Me.picNic1.BackColor = System.Drawing.Color.Transparent
        Me.picNic1.Image = CType(resources.GetObject("picNic1.Image"), System.Drawing.Image)
        Me.picNic1.Location = New System.Drawing.Point(311, 44)
        Me.picNic1.Margin = New System.Windows.Forms.Padding(0)
        Me.picNic1.Name = "picNic1"
        Me.picNic1.Size = New System.Drawing.Size(32, 32)
        Me.picNic1.TabIndex = 7
        Me.picNic1.TabStop = False
        Me.picNic1.Visible = False
        '
        'picPrst5
        '
        Me.picPrst5.Image = CType(resources.GetObject("picPrst5.Image"), System.Drawing.Image)
        Me.picPrst5.Location = New System.Drawing.Point(0, 196)
        Me.picPrst5.Name = "picPrst5"
        Me.picPrst5.Size = New System.Drawing.Size(32, 32)
        Me.picPrst5.TabIndex = 5
        Me.picPrst5.TabStop = False
        Me.picPrst5.Visible = False
        '
        'picPrst2
        '
        Me.picPrst2.Image = CType(resources.GetObject("picPrst2.Image"), System.Drawing.Image)
        Me.picPrst2.Location = New System.Drawing.Point(0, 82)
        Me.picPrst2.Name = "picPrst2"
        Me.picPrst2.Size = New System.Drawing.Size(32, 32)
        Me.picPrst2.TabIndex = 3
        Me.picPrst2.TabStop = False
        Me.picPrst2.Visible = False
        '
        'picNic0
        '
        Me.picNic0.BackColor = System.Drawing.Color.Transparent
        Me.picNic0.Image = CType(resources.GetObject("picNic0.Image"), System.Drawing.Image)
        Me.picNic0.Location = New System.Drawing.Point(311, 9)
        Me.picNic0.Margin = New System.Windows.Forms.Padding(0)
        Me.picNic0.Name = "picNic0"
        Me.picNic0.Size = New System.Drawing.Size(32, 32)
        Me.picNic0.TabIndex = 2
        Me.picNic0.TabStop = False
        Me.picNic0.Visible = False
        '
        'picBare
        '
        Me.picBare.BackColor = System.Drawing.Color.Transparent
        Me.picBare.Image = CType(resources.GetObject("picBare.Image"), System.Drawing.Image)
        Me.picBare.Location = New System.Drawing.Point(32, 9)
        Me.picBare.Margin = New System.Windows.Forms.Padding(0)
        Me.picBare.Name = "picBare"
        Me.picBare.Size = New System.Drawing.Size(282, 32)
        Me.picBare.TabIndex = 2
        Me.picBare.TabStop = False
        Me.picBare.Visible = False
        '
        'picPrst0
        '
        Me.picPrst0.Image = CType(resources.GetObject("picPrst0.Image"), System.Drawing.Image)
        Me.picPrst0.Location = New System.Drawing.Point(0, 9)
        Me.picPrst0.Margin = New System.Windows.Forms.Padding(0)
        Me.picPrst0.Name = "picPrst0"
        Me.picPrst0.Size = New System.Drawing.Size(32, 32)
        Me.picPrst0.TabIndex = 2
        Me.picPrst0.TabStop = False
        Me.picPrst0.Visible = False
        '
        'picPrst4
        '
        Me.picPrst4.Image = CType(resources.GetObject("picPrst4.Image"), System.Drawing.Image)
        Me.picPrst4.Location = New System.Drawing.Point(0, 158)
        Me.picPrst4.Name = "picPrst4"
        Me.picPrst4.Size = New System.Drawing.Size(32, 32)
        Me.picPrst4.TabIndex = 2
        Me.picPrst4.TabStop = False
        Me.picPrst4.Visible = False
        '
        'picPrst3
        '
        Me.picPrst3.Image = CType(resources.GetObject("picPrst3.Image"), System.Drawing.Image)
        Me.picPrst3.Location = New System.Drawing.Point(0, 120)
        Me.picPrst3.Name = "picPrst3"
        Me.picPrst3.Size = New System.Drawing.Size(32, 32)
        Me.picPrst3.TabIndex = 2
        Me.picPrst3.TabStop = False
        Me.picPrst3.Visible = False
        '
        'picPrst1
        '
        Me.picPrst1.Image = CType(resources.GetObject("picPrst1.Image"), System.Drawing.Image)
        Me.picPrst1.Location = New System.Drawing.Point(0, 44)
        Me.picPrst1.Name = "picPrst1"
        Me.picPrst1.Size = New System.Drawing.Size(32, 32)
        Me.picPrst1.TabIndex = 2
        Me.picPrst1.TabStop = False
        Me.picPrst1.Visible = False
        '
        'picStruny
        '
        Me.picStruny.Image = CType(resources.GetObject("picStruny.Image"), System.Drawing.Image)
        Me.picStruny.Location = New System.Drawing.Point(0, 0)
        Me.picStruny.Margin = New System.Windows.Forms.Padding(0)
        Me.picStruny.Name = "picStruny"
        Me.picStruny.Size = New System.Drawing.Size(350, 350)
        Me.picStruny.TabIndex = 4
        Me.picStruny.TabStop = False
        '
        'frmAkordy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(351, 384)
        Me.Controls.Add(Me.panAkord)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAkordy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Akordy"
        Me.panAkord.ResumeLayout(False)
        CType(Me.picNic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrst5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrst2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrst0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrst4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrst3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrst1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStruny, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents panAkord As Panel
    Friend WithEvents picPrst3 As PictureBox
    Friend WithEvents picPrst1 As PictureBox
    Friend WithEvents picPrst0 As PictureBox
    Friend WithEvents picPrst4 As PictureBox
    Friend WithEvents picPrst2 As PictureBox
    Friend WithEvents picStruny As PictureBox
    Friend WithEvents cboAkordy As ComboBox
    Friend WithEvents picPrst5 As PictureBox
    Friend WithEvents picNic5 As PictureBox
    Friend WithEvents picNic4 As PictureBox
    Friend WithEvents picNic3 As PictureBox
    Friend WithEvents picNic2 As PictureBox
    Friend WithEvents picNic1 As PictureBox
    Friend WithEvents picNic0 As PictureBox
    Friend WithEvents picBare As PictureBox
End Class
