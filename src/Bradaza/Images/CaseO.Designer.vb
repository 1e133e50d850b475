Namespace Bradaza.Images
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaseO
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CaseO))
        Me.Icons32x32 = New System.Windows.Forms.ImageList(Me.components)
        Me.Icons16x16 = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'Icons32x32
        '
        Me.Icons32x32.ImageStream = CType(resources.GetObject("il32x32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons32x32.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons32x32.Images.SetKeyName(0, "casa1.png")
        Me.Icons32x32.Images.SetKeyName(1, "casa2.png")
        Me.Icons32x32.Images.SetKeyName(2, "casa3.png")
        Me.Icons32x32.Images.SetKeyName(3, "casa4.png")
        Me.Icons32x32.Images.SetKeyName(4, "casa5.png")
        Me.Icons32x32.Images.SetKeyName(5, "casa6.png")
        Me.Icons32x32.Images.SetKeyName(6, "casa7.png")
        Me.Icons32x32.Images.SetKeyName(7, "casa8.png")
        Me.Icons32x32.Images.SetKeyName(8, "casa9.png")
        Me.Icons32x32.Images.SetKeyName(9, "casa10.png")
        Me.Icons32x32.Images.SetKeyName(10, "casa11.png")
        Me.Icons32x32.Images.SetKeyName(11, "casa12.png")
        '
        'Icons16x16
        '
        Me.Icons16x16.ImageStream = CType(resources.GetObject("il16x16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons16x16.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons16x16.Images.SetKeyName(0, "casa1.png")
        Me.Icons16x16.Images.SetKeyName(1, "casa2.png")
        Me.Icons16x16.Images.SetKeyName(2, "casa3.png")
        Me.Icons16x16.Images.SetKeyName(3, "casa4.png")
        Me.Icons16x16.Images.SetKeyName(4, "casa5.png")
        Me.Icons16x16.Images.SetKeyName(5, "casa6.png")
        Me.Icons16x16.Images.SetKeyName(6, "casa7.png")
        Me.Icons16x16.Images.SetKeyName(7, "casa8.png")
        Me.Icons16x16.Images.SetKeyName(8, "casa9.png")
        Me.Icons16x16.Images.SetKeyName(9, "casa10.png")
        Me.Icons16x16.Images.SetKeyName(10, "casa11.png")
        Me.Icons16x16.Images.SetKeyName(11, "casa12.png")
        '
        'CaseO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "CaseO"
        Me.Size = New System.Drawing.Size(359, 150)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Icons32x32 As System.Windows.Forms.ImageList
    Friend WithEvents Icons16x16 As System.Windows.Forms.ImageList
End Class
End Namespace
