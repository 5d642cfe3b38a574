<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblAyuda = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblAyuda
        '
        Me.lblAyuda.Location = New System.Drawing.Point(12, 12)
        Me.lblAyuda.Name = "lblAyuda"
        Me.lblAyuda.Size = New System.Drawing.Size(268, 150)
        Me.lblAyuda.TabIndex = 0
        Me.lblAyuda.Text = "Aparece una frase sin sus acentos. Escríbela con los acentos y pulsa ""Siguiente"". " & _
            "Si la respuesta está mal, la frase correcta aparece en rojo." & vbCrLf & vbCrLf & _
            "La puntuación cuenta sólo las frases que tienen acentos: aciertos/total y porcentaje." & vbCrLf & vbCrLf & _
            "Para añadir frases, escríbelas en acentos.txt junto al programa, una en cada línea."
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 174)
        Me.Controls.Add(Me.lblAyuda)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmHelp"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Ayuda"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblAyuda As System.Windows.Forms.Label

End Class
