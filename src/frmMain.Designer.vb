<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.lstLista = New System.Windows.Forms.ListBox
        Me.txtText = New System.Windows.Forms.TextBox
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.lblResult = New System.Windows.Forms.Label
        Me.lblCorrect = New System.Windows.Forms.Label
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.SuspendLayout()
        '
        'lstLista
        '
        Me.lstLista.FormattingEnabled = True
        Me.lstLista.Items.AddRange(New Object() {"¿Cómo se dice en español?", "¿Cómo se dice? - No sé.", "¿Cómo se escribe?", "¿Cómo te llamas?", "¿De dónde eres?", "¿De dónde eres?", "¿Dónde vives?", "¿Qué quiere decir?", "¿Quién es?", "¿Quiénes son?", "Abre la puerta.", "Abren la puerta.", "Abres la puerta.", "Abrimos la puerta.", "Abrís la puerta.", "Abro la puerto.", "Adiós, hasta luego.", "alemán", "Alemania", "Argintina", "Bélgica", "Brasil", "Cena.", "Cenáis.", "Cenamos.", "Cenan.", "Cenas.", "Ceno.", "Come pan.", "Coméis pan.", "Comemos pan.", "Comen pan.", "Comes pan.", "Como pan.", "Dieciséis", "Diecisiete", "dos holandeses", "Egipto", "el cine", "el teléfono", "Estados Unidos", "estadounidense", "Habláis español.", "Hablamos español.", "Hablan español.", "Hablas español.", "Hablo español.", "Hola, ¿qué tal estás?", "Hola. ¿Qué tal?", "Holanda", "Inglaterra", "inglés", "inglesa", "Italia", "Japón", "las francesas", "las mejicanas", "los alemanes", "los argentinos", "los brasileños", "los egipcios", "los franceses", "los ingleses", "los japoneses", "los mejicanos", "los portugueses", "los suecos", "los suizos", "Más alto, por favor.", "Más despacio, por favor", "México", "No desayuna.", "No desayunáis.", "No desayunamos.", "No desayunan.", "No desayuno.", "No desyunas.", "No hablo alemán", "No tengo dinero.", "No tiene dinero.", "Portugal", "Seis", "Siete", "Suecia", "Suiza", "Trabaja mucho.", "Trabajáis mucho.", "Trabajamos mucho.", "Trabajan mucho.", "Trabajas mucho.", "Trabajo mucho.", "tres holandesas", "un francés", "un holandés", "un italiano", "un japonés", "un mejicano", "un portugués", "una alemana", "una francesa", "una habitación", "una holandesa", "una japonesa", "una mejicana", "una portuguesa", "Vende billetes.", "Vendéis billetes.", "Vendemos billetes.", "Venden billetes.", "Vendes billetes.", "Vendo billetes.", "Vivo en una habitación en Bruselas.", "Yo me llamo Carlos. ¿Y tú?", "Yo no hablo portugués, pero tú sí."})
        Me.lstLista.Location = New System.Drawing.Point(169, 166)
        Me.lstLista.Name = "lstLista"
        Me.lstLista.Size = New System.Drawing.Size(120, 95)
        Me.lstLista.Sorted = True
        Me.lstLista.TabIndex = 0
        Me.lstLista.Visible = False
        '
        'txtText
        '
        Me.txtText.Location = New System.Drawing.Point(15, 15)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(247, 20)
        Me.txtText.TabIndex = 1
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(15, 78)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(111, 25)
        Me.cmdNext.TabIndex = 2
        Me.cmdNext.Text = "Vale!"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.Location = New System.Drawing.Point(132, 78)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(130, 25)
        Me.cmdHelp.TabIndex = 3
        Me.cmdHelp.Text = "&Ayuda"
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.Location = New System.Drawing.Point(19, 119)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(0, 13)
        Me.lblResult.TabIndex = 4
        '
        'lblCorrect
        '
        Me.lblCorrect.AutoSize = True
        Me.lblCorrect.BackColor = System.Drawing.Color.Red
        Me.lblCorrect.Location = New System.Drawing.Point(19, 44)
        Me.lblCorrect.Name = "lblCorrect"
        Me.lblCorrect.Size = New System.Drawing.Size(0, 13)
        Me.lblCorrect.TabIndex = 5
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "http://www.spanish-help.example"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 157)
        Me.Controls.Add(Me.lblCorrect)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.txtText)
        Me.Controls.Add(Me.lstLista)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Acentos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstLista As System.Windows.Forms.ListBox
    Friend WithEvents txtText As System.Windows.Forms.TextBox
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents lblCorrect As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

End Class
