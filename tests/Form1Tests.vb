Imports Xunit

''' <summary>
''' xUnit makes a new instance for each test, so every test gets its own shown Form1 and Dispose
''' closes it afterwards.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Controle(nome As String) As Control
        ' Find searches nested containers too; indexing (0) throws if no control has that name.
        Return form.Controls.Find(nome, True)(0)
    End Function

    ' Sets the controls as a user does, presses Executar and returns the whole Resultado list.
    Private Function Executar(criterio As String, texto As String, opcao As String, Optional caseSensitive As Boolean = False) As String()
        Controle("txtCriterio").Text = criterio
        Controle("txtTexto").Text = texto
        CType(Controle("chkCaseSensitive"), CheckBox).Checked = caseSensitive
        ' Passing Nothing leaves every radio button in the state the form started with.
        If opcao IsNot Nothing Then CType(Controle(opcao), RadioButton).Checked = True
        CType(Controle("btnExecutar"), Button).PerformClick()
        ' Items are never cleared here, so the returned array also holds lines added by earlier
        ' clicks in the same test.
        Return CType(Controle("lbResultado"), ListBox).Items.Cast(Of Object).Select(Function(item) item.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub ProgramaAbreForm1ComTextoDeExemplo()
        ' The program runs as a separate process under mono; the in-process form is still what the
        ' later asserts check.
        Dim programa As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(Form1).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            ' WaitForExit returns False when the process is still running after five seconds.
            Assert.False(programa.WaitForExit(5000), "the program stopped at its start")
        Finally
            If Not programa.HasExited Then programa.Kill()
        End Try
        Assert.Equal("Usando Expressões Regulares", form.Text)
        Assert.Contains("Regex, regex e REGEX", Controle("txtTexto").Text)
    End Sub

    <Fact>
    Public Sub CriterioVazioMostraErro()
        Dim titulo As String = Nothing
        ' The error box is modal, so the timer ticks inside its message loop on the UI thread.
        Using fechar As New Timer() With {.Interval = 200}
            AddHandler fechar.Tick, Sub()
                                        For Each aberto As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                            ' On a single-line If, both statements after Then run
                                            ' only for a form other than the tested one.
                                            If aberto IsNot form Then titulo = aberto.Text : aberto.Close()
                                        Next
                                    End Sub
            fechar.Start()
            Assert.Empty(Executar("", "abc", "rdbLocalizarCriterio"))
        End Using
        Assert.Equal("Erro", titulo)
        Assert.True(Controle("txtCriterio").Focused)
    End Sub

    <Fact>
    Public Sub LocalizarCriterioSempreDistingueMaiusculas()
        Assert.Equal({"", "Critério encontrado"}, Executar("b+", "abbc", "rdbLocalizarCriterio"))
        ' "B" is not found in "abbc" even though the checkbox is off, so this option ignores it.
        Assert.Equal({"", "Critério encontrado", "", "Critério  não encontrado."}, Executar("B", "abbc", "rdbLocalizarCriterio"))
    End Sub

    <Fact>
    Public Sub ContarOcorrenciasSegueCaseSensitive()
        Assert.Equal({"", "Existem 2 ocorrências ", "Para o critério -> ab"}, Executar("ab", "ab AB ab", "rdbContarOcorrencias", True))
        ' Index 4 is the count line of the second run: "ab", "AB" and "ab" give 3 without case
        ' sensitivity.
        Assert.Equal("Existem 3 ocorrências ", Executar("ab", "ab AB ab", "rdbContarOcorrencias")(4))
    End Sub

    <Fact>
    Public Sub LocalizarDuplicatasListaPosicoes()
        ' Positions 0 and 3 show that "AB" also matches, because the checkbox is off.
        Assert.Equal({"", "Existem duplicatas para o critério : ", "-> ab", "-----------------------", " posicao -> " & vbTab & "0", " posicao -> " & vbTab & "3"},
                     Executar("ab", "abcAB", "rdbLocalizarDuplicatas"))
    End Sub

    <Fact>
    Public Sub SemOpcaoNaoAdicionaNada()
        Assert.Empty(Executar("ab", "abcab", Nothing))
    End Sub

End Class
