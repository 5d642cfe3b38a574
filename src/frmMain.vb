' Reads phrases, one per line, from acentos.txt into lstLista at load; each Next click scores the
' user's retyped text against the previous phrase, then shows a random new phrase with its
' accented vowels stripped for the user to restore. correcto and total keep a running score across
' clicks.
Option Explicit On

Public Class frmMain
    Dim frase As String
    Dim correcto As Integer
    Dim total As Integer
    Dim fichero As String

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both paths are checked, and otrasentradas only appends, so if both files exist the list
        ' holds the lines of both.
        If Dir("c:\acentos.txt") <> "" Then
            fichero = "c:\acentos.txt"
            otrasentradas()
        End If
        If Dir(System.AppDomain.CurrentDomain.BaseDirectory() & "acentos.txt") <> "" Then
            fichero = System.AppDomain.CurrentDomain.BaseDirectory() & "acentos.txt"
            otrasentradas()
        End If
    End Sub

    Function sinacentos(ByVal s As String) As String
        s = Replace(s, "á", "a")
        s = Replace(s, "Á", "A")
        s = Replace(s, "í", "i")
        s = Replace(s, "Í", "I")
        s = Replace(s, "ó", "o")
        s = Replace(s, "Ó", "O")
        s = Replace(s, "é", "e")
        s = Replace(s, "É", "E")
        s = Replace(s, "ú", "u")
        s = Replace(s, "Ú", "U")
        sinacentos = s
    End Function

    Sub otrasentradas()
        Dim i As Integer
        Dim l As String
        Dim cadena As String
        cadena = ""
        Dim entrada As String
        entrada = ""
        Try
            cadena = My.Computer.FileSystem.ReadAllText(fichero)
        Catch e As Exception
            MsgBox(e.Message)
        End Try
        ' CR ends an entry and LF is dropped, so CRLF and bare CR both split lines; a blank line
        ' adds an empty entry.
        For i = 1 To Len(cadena)
            l = Mid(cadena, i, 1)
            If l = vbCr Then
                lstLista.Items.Add(entrada)
                entrada = ""
            ElseIf l <> vbLf Then
                entrada = entrada & l
            End If
        Next
        If entrada <> "" Then
            lstLista.Items.Add(entrada)
        End If
    End Sub

    Sub buscafrase()
        Randomize()
        Dim i As Integer
        ' Rnd lies in [0,1), so i runs from 0 to Count-1; with 5 items and Rnd 0.99, Int(4.95)
        ' gives 4.
        i = Int(Rnd() * lstLista.Items.Count)
        frase = lstLista.Items(i)
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        cmdNext.Text = "&Siguiente"
        Dim esfacil As Boolean
        ' A phrase that stripping leaves unchanged has no accents to restore and is left out of
        ' the score.
        If frase = sinacentos(frase) Then esfacil = True
        If esfacil = False Then total = total + 1
        If txtText.Text = frase Then
            If esfacil = False Then correcto = correcto + 1
            lblCorrect.Text = ""
        Else
            lblCorrect.Text = frase
        End If
        If total <> 0 Then
            ' Truncates to one decimal: 2/3 gives Int(666.6…)/10 = 66.6.
            lblResult.Text = correcto & "/" & total & " " & Int((correcto / total) * 1000) / 10 & " %"
        End If
        buscafrase()
        txtText.Text = sinacentos(frase)
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        frmHelp.Show()
    End Sub

End Class
