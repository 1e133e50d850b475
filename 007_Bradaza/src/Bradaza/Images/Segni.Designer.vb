Namespace Bradaza.Images
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Segni
    Inherits System.Windows.Forms.UserControl

    'UserControl1 esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Segni))
        Me.Icons48x48 = New System.Windows.Forms.ImageList(Me.components)
        Me.Icons32x32 = New System.Windows.Forms.ImageList(Me.components)
        Me.Icons24x24 = New System.Windows.Forms.ImageList(Me.components)
        Me.Icons16x16 = New System.Windows.Forms.ImageList(Me.components)
        Me.Icons192x192Jpg = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'Icons48x48
        '
        Me.Icons48x48.ImageStream = CType(resources.GetObject("il48x48.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons48x48.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons48x48.Images.SetKeyName(0, "pil_AnimationLayer_32x32.png")
        Me.Icons48x48.Images.SetKeyName(1, "pil_AudioMaker_32x32.png")
        Me.Icons48x48.Images.SetKeyName(2, "pil_colorboard_32x32.png")
        Me.Icons48x48.Images.SetKeyName(3, "pil_Contrast-4-Icons_32x32.png")
        Me.Icons48x48.Images.SetKeyName(4, "pil_FlashPlayer_32x32.png")
        Me.Icons48x48.Images.SetKeyName(5, "pil_full-screen-mode_32x32.png")
        Me.Icons48x48.Images.SetKeyName(6, "pil_Polygon-Plus-icon_32x32.png")
        Me.Icons48x48.Images.SetKeyName(7, "pil_walk-icons_32x32.png")
        Me.Icons48x48.Images.SetKeyName(8, "pil_Topic_32x32.png")
        Me.Icons48x48.Images.SetKeyName(9, "pil_Download_32x32.png")
        Me.Icons48x48.Images.SetKeyName(10, "pil_Itab_32x32.png")
        Me.Icons48x48.Images.SetKeyName(11, "pil_LogoStruttura_32x32.png")
        '
        'Icons32x32
        '
        Me.Icons32x32.ImageStream = CType(resources.GetObject("il32x32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons32x32.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons32x32.Images.SetKeyName(0, "pil_AnimationLayer_32x32.png")
        Me.Icons32x32.Images.SetKeyName(1, "pil_AudioMaker_32x32.png")
        Me.Icons32x32.Images.SetKeyName(2, "pil_colorboard_32x32.png")
        Me.Icons32x32.Images.SetKeyName(3, "pil_Contrast-4-Icons_32x32.png")
        Me.Icons32x32.Images.SetKeyName(4, "pil_FlashPlayer_32x32.png")
        Me.Icons32x32.Images.SetKeyName(5, "pil_full-screen-mode_32x32.png")
        Me.Icons32x32.Images.SetKeyName(6, "pil_Polygon-Plus-icon_32x32.png")
        Me.Icons32x32.Images.SetKeyName(7, "pil_walk-icons_32x32.png")
        Me.Icons32x32.Images.SetKeyName(8, "pil_Topic_32x32.png")
        Me.Icons32x32.Images.SetKeyName(9, "pil_Download_32x32.png")
        Me.Icons32x32.Images.SetKeyName(10, "pil_Itab_32x32.png")
        Me.Icons32x32.Images.SetKeyName(11, "pil_LogoStruttura_32x32.png")
        '
        'Icons24x24
        '
        Me.Icons24x24.ImageStream = CType(resources.GetObject("il24x24.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons24x24.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons24x24.Images.SetKeyName(0, "pil_AnimationLayer_24x24.png")
        Me.Icons24x24.Images.SetKeyName(1, "pil_AudioMaker_24x24.png")
        Me.Icons24x24.Images.SetKeyName(2, "pil_colorboard_24x24.png")
        Me.Icons24x24.Images.SetKeyName(3, "pil_Contrast-4-Icons_24x24.png")
        Me.Icons24x24.Images.SetKeyName(4, "pil_FlashPlayer_24x24.png")
        Me.Icons24x24.Images.SetKeyName(5, "pil_full-screen-mode_24x24.png")
        Me.Icons24x24.Images.SetKeyName(6, "pil_Polygon-Plus-icon_24x24.png")
        Me.Icons24x24.Images.SetKeyName(7, "pil_walk-icons_24x24.png")
        Me.Icons24x24.Images.SetKeyName(8, "pil_Topic_24x24.png")
        Me.Icons24x24.Images.SetKeyName(9, "pil_Download_24x24.png")
        Me.Icons24x24.Images.SetKeyName(10, "pil_Itab_24x24.png")
        Me.Icons24x24.Images.SetKeyName(11, "pil_LogoStruttura_24x24.png")
        '
        'Icons16x16
        '
        Me.Icons16x16.ImageStream = CType(resources.GetObject("il16x16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons16x16.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons16x16.Images.SetKeyName(0, "pil_AnimationLayer_16x16.png")
        Me.Icons16x16.Images.SetKeyName(1, "pil_AudioMaker_16x16.png")
        Me.Icons16x16.Images.SetKeyName(2, "pil_colorboard_16x16.png")
        Me.Icons16x16.Images.SetKeyName(3, "pil_Contrast-4-Icons_16x16.png")
        Me.Icons16x16.Images.SetKeyName(4, "pil_FlashPlayer_16x16.png")
        Me.Icons16x16.Images.SetKeyName(5, "pil_full-screen-mode_16x16.png")
        Me.Icons16x16.Images.SetKeyName(6, "pil_Polygon-Plus-icon_16x16.png")
        Me.Icons16x16.Images.SetKeyName(7, "pil_walk-icons_16x16.png")
        Me.Icons16x16.Images.SetKeyName(8, "pil_Topic_16x16.png")
        Me.Icons16x16.Images.SetKeyName(9, "pil_Download_16x16.png")
        Me.Icons16x16.Images.SetKeyName(10, "pil_Itab_16x16.png")
        Me.Icons16x16.Images.SetKeyName(11, "pil_LogoStruttura_16x16.png")
        '
        'Icons192x192Jpg
        '
        Me.Icons192x192Jpg.ImageStream = CType(resources.GetObject("il192x192jpg.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons192x192Jpg.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons192x192Jpg.Images.SetKeyName(0, "pil_AnimationLayer_192x192.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(1, "pil_AudioMaker_192x192.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(2, "pil_colorboard_192x192.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(3, "pil_Contrast-4-Icons_192x192.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(4, "pil_FlashPlayer_192x192.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(5, "pil_full-screen-mode_192x192.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(6, "pil_Polygon-Plus-icon_192x192.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(7, "pil_walk-icons_192x192.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(8, "pil_Topic_192x192.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(9, "pil_Download_192x192.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(10, "pil_Itab_192x192.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(11, "pil_LogoStruttura_192x192.jpg")
        '
        'Segni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "Segni"
        Me.Size = New System.Drawing.Size(359, 150)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Icons48x48 As System.Windows.Forms.ImageList
    Friend WithEvents Icons32x32 As System.Windows.Forms.ImageList
    Friend WithEvents Icons24x24 As System.Windows.Forms.ImageList
    Friend WithEvents Icons16x16 As System.Windows.Forms.ImageList
    Friend WithEvents Icons192x192Jpg As System.Windows.Forms.ImageList
End Class
End Namespace
