' Runs a regular-expression search of the text box, using the criterion as the pattern. Depending
' on the selected option, it reports whether the pattern matches, lists each zero-based match
' index, or counts matches. Output is appended after a blank line, so earlier results stay.
Imports System.Text.RegularExpressions

Public Class Form1

    Private Sub btnExecutar_Click(sender As Object, e As EventArgs) Handles btnExecutar.Click

        ' Only an empty criterion is rejected; whitespace-only text still runs as a pattern.
        If String.IsNullOrEmpty(txtCriterio.Text) Then
            MessageBox.Show("Informe o valor do critério para busca !", "Erro", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtCriterio.Focus()
        Else

            Dim oCollMatch As MatchCollection = Nothing
            Dim oMatch As Match

            'verifica se o critério existe
            If rdbLocalizarCriterio.Checked Then
                lbResultado.Items.Add("")

                ' This check ignores the case-sensitivity box and always matches case-sensitively.
                If Regex.IsMatch(txtTexto.Text, txtCriterio.Text) Then
                    lbResultado.Items.Add("Critério encontrado")
                Else
                    lbResultado.Items.Add("Critério  não encontrado.")
                End If
            End If

            ' The collection is built only for listing and counting; the case box decides whether
            ' IgnoreCase is passed.
            If chkCaseSensitive.Checked = True And rdbLocalizarCriterio.Checked = False Then
                oCollMatch = Regex.Matches(txtTexto.Text, txtCriterio.Text)
            ElseIf chkCaseSensitive.Checked = False And rdbLocalizarCriterio.Checked = False Then
                oCollMatch = Regex.Matches(txtTexto.Text, txtCriterio.Text, RegexOptions.IgnoreCase)
            End If

            'localizar duplicatas
            If rdbLocalizarDuplicatas.Checked Then
                lbResultado.Items.Add("")
                lbResultado.Items.Add("Existem duplicatas para o critério : ")
                lbResultado.Items.Add("-> " & txtCriterio.Text)
                lbResultado.Items.Add("-----------------------")
                ' For text "abab" and criterion "ab", this lists positions 0 and 2.
                For Each oMatch In oCollMatch
                    lbResultado.Items.Add(" posicao -> " & vbTab & oMatch.Index)
                Next
            End If

            'contar ocorrências do criterio
            If rdbContarOcorrencias.Checked Then
                lbResultado.Items.Add("")
                ' Matches don't overlap, so "aa" in "aaaa" counts 2.
                lbResultado.Items.Add("Existem " & oCollMatch.Count & " ocorrências ")
                lbResultado.Items.Add("Para o critério -> " & txtCriterio.Text)
            End If

        End If

    End Sub

End Class
