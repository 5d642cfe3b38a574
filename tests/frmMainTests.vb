''' <summary>
''' Drives frmMain through its controls as a user would, checking its accent-practice behaviour.
''' Practica builds a form whose list holds just one phrase and presses the next button once. Tests
''' then type an answer, press again, and read the shown phrase, the score label and the correction
''' label. Other tests start the program under mono, load extra phrases from acentos.txt beside the
''' assembly, check sinacentos, and open the help window.
''' </summary>
Public Class frmMainTests

    ' Shows frmMain with only the given phrase in its list and clicks "Vale!" once.
    Private Function Practica(ByVal frase As String) As frmMain
        Dim f As New frmMain
        f.Show()
        f.lstLista.Items.Clear()
        f.lstLista.Items.Add(frase)
        f.cmdNext.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub MonoStartsTheProgram()
        ' Quoting keeps a path with spaces as one argument; the test passes only if the program is
        ' still running after five seconds.
        Using p = Process.Start("mono", """" & GetType(frmMain).Assembly.Location & """")
            Dim salio = p.WaitForExit(5000)
            If Not salio Then p.Kill()
            Assert.False(salio)
        End Using
    End Sub

    <Fact>
    Public Sub ValeShowsPhraseWithoutAccentsAndCountsRightAnswer()
        Using f = Practica("¿Dónde vives?")
            Assert.Equal("&Siguiente", f.cmdNext.Text)
            ' The first press shows the phrase without its accents, and the score stays empty
            ' until an answer is checked.
            Assert.Equal("¿Donde vives?", f.txtText.Text)
            Assert.Equal("", f.lblResult.Text)
            f.txtText.Text = "¿Dónde vives?"
            f.cmdNext.PerformClick()
            Assert.Equal("1/1 100 %", f.lblResult.Text)
            Assert.Equal("", f.lblCorrect.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WrongAnswerShowsPhraseInRedAndScoreTruncates()
        Using f = Practica("Cenáis.")
            ' Pressing without restoring the accents counts as a miss and shows the accented
            ' phrase.
            f.cmdNext.PerformClick()
            Assert.Equal("Cenáis.", f.lblCorrect.Text)
            Assert.Equal("0/1 0 %", f.lblResult.Text)
            f.txtText.Text = "Cenáis."
            f.cmdNext.PerformClick()
            Assert.Equal("", f.lblCorrect.Text)
            f.txtText.Text = "Cenáis."
            f.cmdNext.PerformClick()
            ' 2/3 is 66.666…, shown as 66.6, so the percentage is cut to one decimal, not rounded.
            Assert.Equal("2/3 66.6 %", f.lblResult.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PhraseWithoutAccentsIsNotCounted()
        Using f = Practica("Come pan.")
            Assert.Equal("Come pan.", f.txtText.Text)
            f.txtText.Text = "Come pan"
            f.cmdNext.PerformClick()
            Assert.Equal("Come pan.", f.lblCorrect.Text)
            ' A phrase with no accents is not scored even when answered wrongly.
            Assert.Equal("", f.lblResult.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AcentosTxtBesideTheProgramAddsItsLinesAtLoad()
        Dim fichero = AppDomain.CurrentDomain.BaseDirectory & "acentos.txt"
        File.WriteAllText(fichero, "Él está aquí." & vbCrLf & "Zzz más." & vbCrLf)
        Try
            Using f As New frmMain
                ' Counted before Show because the file is read on load, and its lines are appended
                ' after the existing items.
                Dim antes = f.lstLista.Items.Count
                f.Show()
                Assert.Equal(antes + 2, f.lstLista.Items.Count)
                Assert.Contains("Él está aquí.", f.lstLista.Items.Cast(Of String))
                Assert.Equal("Zzz más.", f.lstLista.Items(antes + 1))
            End Using
        Finally
            ' Deleting the file keeps its phrases out of later tests.
            File.Delete(fichero)
        End Try
    End Sub

    <Fact>
    Public Sub SinacentosStripsAcuteVowelsOnly()
        Using f As New frmMain
            ' Only acute vowels are changed; ñ and ü keep their marks in both cases.
            Assert.Equal("aeiou AEIOU ñ ü Ñ Ü", f.sinacentos("áéíóú ÁÉÍÓÚ ñ ü Ñ Ü"))
        End Using
    End Sub

    <Fact>
    Public Sub AyudaOpensTheHelpWindow()
        Using f As New frmMain
            f.Show()
            f.cmdHelp.PerformClick()
            ' Single fails unless exactly one help window is open.
            Dim ayuda = Windows.Forms.Application.OpenForms.OfType(Of frmHelp).Single()
            Assert.True(ayuda.Visible)
            ayuda.Close()
        End Using
    End Sub

End Class
