<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.LongLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.SmallLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.BrakePosterPictureBox = New System.Windows.Forms.PictureBox()
        Me.VacPosterPictureBox = New System.Windows.Forms.PictureBox()
        Me.CatalogCoverPictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrakePosterPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VacPosterPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatalogCoverPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = Global.My.Resources.Resources.Jalvedex_logo1
        Me.LogoPictureBox.Location = New System.Drawing.Point(12, 12)
        Me.LogoPictureBox.Size = New System.Drawing.Size(200, 100)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'LongLogoPictureBox
        '
        Me.LongLogoPictureBox.Image = Global.My.Resources.Resources.Jalvedex_long_copy
        Me.LongLogoPictureBox.Location = New System.Drawing.Point(224, 12)
        Me.LongLogoPictureBox.Size = New System.Drawing.Size(440, 100)
        Me.LongLogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'SmallLogoPictureBox
        '
        Me.SmallLogoPictureBox.Image = Global.My.Resources.Resources.Jalvedex_logo_smally1
        Me.SmallLogoPictureBox.Location = New System.Drawing.Point(676, 12)
        Me.SmallLogoPictureBox.Size = New System.Drawing.Size(100, 100)
        Me.SmallLogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'BrakePosterPictureBox
        '
        Me.BrakePosterPictureBox.Image = Global.My.Resources.Resources.Jalvedex_Brake_Poster_2017
        Me.BrakePosterPictureBox.Location = New System.Drawing.Point(12, 124)
        Me.BrakePosterPictureBox.Size = New System.Drawing.Size(248, 340)
        Me.BrakePosterPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'VacPosterPictureBox
        '
        Me.VacPosterPictureBox.Image = Global.My.Resources.Resources.Jalvedex_Vac_Poster_2017
        Me.VacPosterPictureBox.Location = New System.Drawing.Point(272, 124)
        Me.VacPosterPictureBox.Size = New System.Drawing.Size(248, 340)
        Me.VacPosterPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'CatalogCoverPictureBox
        '
        Me.CatalogCoverPictureBox.Image = Global.My.Resources.Resources.RFS_Catalog_cover
        Me.CatalogCoverPictureBox.Location = New System.Drawing.Point(532, 124)
        Me.CatalogCoverPictureBox.Size = New System.Drawing.Size(248, 340)
        Me.CatalogCoverPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Form1
        '
        Me.BackgroundImage = Global.My.Resources.Resources.usb_background_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(788, 476)
        Me.Controls.Add(Me.CatalogCoverPictureBox)
        Me.Controls.Add(Me.VacPosterPictureBox)
        Me.Controls.Add(Me.BrakePosterPictureBox)
        Me.Controls.Add(Me.SmallLogoPictureBox)
        Me.Controls.Add(Me.LongLogoPictureBox)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Text = "Form1"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrakePosterPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VacPosterPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatalogCoverPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LongLogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SmallLogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BrakePosterPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents VacPosterPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CatalogCoverPictureBox As System.Windows.Forms.PictureBox
End Class
