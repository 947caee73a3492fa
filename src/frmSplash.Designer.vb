<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplash))
        Me.pnlBack = New System.Windows.Forms.Panel()
        Me.pnlAbout = New System.Windows.Forms.Panel()
        Me.picZallevel = New System.Windows.Forms.PictureBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblApp = New System.Windows.Forms.Label()
        Me.lblAbout = New System.Windows.Forms.Label()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.picSanako = New System.Windows.Forms.PictureBox()
        Me.pnlBack.SuspendLayout()
        Me.pnlAbout.SuspendLayout()
        CType(Me.picZallevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSanako, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBack
        '
        Me.pnlBack.BackColor = System.Drawing.Color.White
        Me.pnlBack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBack.Controls.Add(Me.pnlAbout)
        Me.pnlBack.Location = New System.Drawing.Point(0, 0)
        Me.pnlBack.Name = "pnlBack"
        Me.pnlBack.Size = New System.Drawing.Size(500, 310)
        Me.pnlBack.TabIndex = 0
        '
        'pnlAbout
        '
        Me.pnlAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlAbout.Controls.Add(Me.picZallevel)
        Me.pnlAbout.Controls.Add(Me.lblVersion)
        Me.pnlAbout.Controls.Add(Me.lblStatus)
        Me.pnlAbout.Controls.Add(Me.lblApp)
        Me.pnlAbout.Controls.Add(Me.lblAbout)
        Me.pnlAbout.Controls.Add(Me.picLogo)
        Me.pnlAbout.Controls.Add(Me.picSanako)
        Me.pnlAbout.Location = New System.Drawing.Point(1, 1)
        Me.pnlAbout.Name = "pnlAbout"
        Me.pnlAbout.Size = New System.Drawing.Size(496, 306)
        Me.pnlAbout.TabIndex = 0
        '
        'picZallevel
        '
        Me.picZallevel.Image = CType(resources.GetObject("picZallevel.Image"), System.Drawing.Image)
        Me.picZallevel.Location = New System.Drawing.Point(405, 10)
        Me.picZallevel.Name = "picZallevel"
        Me.picZallevel.Size = New System.Drawing.Size(93, 25)
        Me.picZallevel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picZallevel.TabIndex = 6
        Me.picZallevel.TabStop = False
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(200, 173)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(48, 21)
        Me.lblVersion.TabIndex = 5
        Me.lblVersion.Text = "v1.10"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.ForeColor = System.Drawing.Color.White
        Me.lblStatus.Location = New System.Drawing.Point(201, 193)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 13)
        Me.lblStatus.TabIndex = 4
        '
        'lblApp
        '
        Me.lblApp.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApp.ForeColor = System.Drawing.Color.White
        Me.lblApp.Location = New System.Drawing.Point(200, 111)
        Me.lblApp.Name = "lblApp"
        Me.lblApp.Size = New System.Drawing.Size(290, 62)
        Me.lblApp.TabIndex = 3
        Me.lblApp.Text = "Assistant de Configuration Sanako Lab 100"
        '
        'lblAbout
        '
        Me.lblAbout.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbout.ForeColor = System.Drawing.Color.White
        Me.lblAbout.Location = New System.Drawing.Point(203, 281)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(290, 21)
        Me.lblAbout.TabIndex = 2
        Me.lblAbout.Text = "© zallevel 2018-2019"
        Me.lblAbout.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(0, 104)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(164, 102)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLogo.TabIndex = 1
        Me.picLogo.TabStop = False
        '
        'picSanako
        '
        Me.picSanako.Image = CType(resources.GetObject("picSanako.Image"), System.Drawing.Image)
        Me.picSanako.Location = New System.Drawing.Point(10, 10)
        Me.picSanako.Name = "picSanako"
        Me.picSanako.Size = New System.Drawing.Size(123, 16)
        Me.picSanako.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSanako.TabIndex = 0
        Me.picSanako.TabStop = False
        '
        'frmSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 317)
        Me.Controls.Add(Me.pnlBack)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSplash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Assistant de Configuration Sanako Lab 100"
        Me.pnlBack.ResumeLayout(False)
        Me.pnlAbout.ResumeLayout(False)
        Me.pnlAbout.PerformLayout()
        CType(Me.picZallevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSanako, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBack As System.Windows.Forms.Panel
    Friend WithEvents pnlAbout As System.Windows.Forms.Panel
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblApp As System.Windows.Forms.Label
    Friend WithEvents lblAbout As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents picSanako As System.Windows.Forms.PictureBox
    Friend WithEvents picZallevel As System.Windows.Forms.PictureBox
End Class
