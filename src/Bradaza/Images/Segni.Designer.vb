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
        Me.Icons48x48.Images.SetKeyName(0, "aries.png")
        Me.Icons48x48.Images.SetKeyName(1, "taurus.png")
        Me.Icons48x48.Images.SetKeyName(2, "gemini.png")
        Me.Icons48x48.Images.SetKeyName(3, "cancer.png")
        Me.Icons48x48.Images.SetKeyName(4, "leo.png")
        Me.Icons48x48.Images.SetKeyName(5, "virgo.png")
        Me.Icons48x48.Images.SetKeyName(6, "libra.png")
        Me.Icons48x48.Images.SetKeyName(7, "scorpio.png")
        Me.Icons48x48.Images.SetKeyName(8, "sagittarius.png")
        Me.Icons48x48.Images.SetKeyName(9, "capricorn.png")
        Me.Icons48x48.Images.SetKeyName(10, "aquarius.png")
        Me.Icons48x48.Images.SetKeyName(11, "pisces.png")
        '
        'Icons32x32
        '
        Me.Icons32x32.ImageStream = CType(resources.GetObject("il32x32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons32x32.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons32x32.Images.SetKeyName(0, "aries.png")
        Me.Icons32x32.Images.SetKeyName(1, "taurus.png")
        Me.Icons32x32.Images.SetKeyName(2, "gemini.png")
        Me.Icons32x32.Images.SetKeyName(3, "cancer.png")
        Me.Icons32x32.Images.SetKeyName(4, "leo.png")
        Me.Icons32x32.Images.SetKeyName(5, "virgo.png")
        Me.Icons32x32.Images.SetKeyName(6, "libra.png")
        Me.Icons32x32.Images.SetKeyName(7, "scorpio.png")
        Me.Icons32x32.Images.SetKeyName(8, "sagittarius.png")
        Me.Icons32x32.Images.SetKeyName(9, "capricorn.png")
        Me.Icons32x32.Images.SetKeyName(10, "aquarius.png")
        Me.Icons32x32.Images.SetKeyName(11, "pisces.png")
        '
        'Icons24x24
        '
        Me.Icons24x24.ImageStream = CType(resources.GetObject("il24x24.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons24x24.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons24x24.Images.SetKeyName(0, "aries.png")
        Me.Icons24x24.Images.SetKeyName(1, "taurus.png")
        Me.Icons24x24.Images.SetKeyName(2, "gemini.png")
        Me.Icons24x24.Images.SetKeyName(3, "cancer.png")
        Me.Icons24x24.Images.SetKeyName(4, "leo.png")
        Me.Icons24x24.Images.SetKeyName(5, "virgo.png")
        Me.Icons24x24.Images.SetKeyName(6, "libra.png")
        Me.Icons24x24.Images.SetKeyName(7, "scorpio.png")
        Me.Icons24x24.Images.SetKeyName(8, "sagittarius.png")
        Me.Icons24x24.Images.SetKeyName(9, "capricorn.png")
        Me.Icons24x24.Images.SetKeyName(10, "aquarius.png")
        Me.Icons24x24.Images.SetKeyName(11, "pisces.png")
        '
        'Icons16x16
        '
        Me.Icons16x16.ImageStream = CType(resources.GetObject("il16x16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons16x16.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons16x16.Images.SetKeyName(0, "aries.png")
        Me.Icons16x16.Images.SetKeyName(1, "taurus.png")
        Me.Icons16x16.Images.SetKeyName(2, "gemini.png")
        Me.Icons16x16.Images.SetKeyName(3, "cancer.png")
        Me.Icons16x16.Images.SetKeyName(4, "leo.png")
        Me.Icons16x16.Images.SetKeyName(5, "virgo.png")
        Me.Icons16x16.Images.SetKeyName(6, "libra.png")
        Me.Icons16x16.Images.SetKeyName(7, "scorpio.png")
        Me.Icons16x16.Images.SetKeyName(8, "sagittarius.png")
        Me.Icons16x16.Images.SetKeyName(9, "capricorn.png")
        Me.Icons16x16.Images.SetKeyName(10, "aquarius.png")
        Me.Icons16x16.Images.SetKeyName(11, "pisces.png")
        '
        'Icons192x192Jpg
        '
        Me.Icons192x192Jpg.ImageStream = CType(resources.GetObject("il192x192jpg.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons192x192Jpg.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons192x192Jpg.Images.SetKeyName(0, "aries.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(1, "taurus.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(2, "gemini.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(3, "cancer.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(4, "leo.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(5, "virgo.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(6, "libra.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(7, "scorpio.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(8, "sagittarius.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(9, "capricorn.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(10, "aquarius.jpg")
        Me.Icons192x192Jpg.Images.SetKeyName(11, "pisces.jpg")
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
