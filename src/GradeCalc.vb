''' <summary>
''' Works out the final exam mark needed to reach a desired overall grade from the current grade and
''' its weight. The calculate handler reads the text boxes, writes results back to them through
''' implicit string-to-number conversion, and clears fields when input fails or the target is out of
''' reach.
''' </summary>
Public Class GradeCalc

    Private Sub btn_calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_calc.Click

        Try
            'Math
            txt_finalW.Text = 100 - txt_currentW.Text
            ' This is the overall mark guaranteed even with zero on the final; for example, 80 at
            ' 60% weight gives 48.
            txt_finalG.Text = ((txt_currentG.Text / 100) * (txt_currentW.Text / 100)) * 100
            ' With current grade 80, final weight 40 and target 85: (85-80)/40*100+80 = 92.5.
            txt_finalN.Text = ((((txt_finalD.Text / 100) - (txt_currentG.Text / 100)) / (txt_finalW.Text / 100)) * 100) + txt_currentG.Text

            If txt_finalN.Text > 100 Then
                MsgBox("there is no possible way for you to get " & txt_finalD.Text & "% !", MsgBoxStyle.Exclamation, "Error")
                txt_finalD.Text = ""
                txt_finalN.Text = ""
            ElseIf CDbl(txt_finalD.Text) < CDbl(txt_finalG.Text) Then
                MsgBox("You can not possibly get a lower mark than " & txt_finalG.Text & "% !", MsgBoxStyle.Exclamation, "Error")
                txt_finalD.Text = ""
                txt_finalN.Text = ""
            End If

        Catch
            ' Non-numeric entries fail conversion and land here, clearing every field.
            MsgBox("Please ensure you have properly entered your grades!", MsgBoxStyle.Information, "Error")
            txt_currentG.Text = ""
            txt_currentW.Text = ""
            txt_finalD.Text = ""
            txt_finalN.Text = ""
            txt_finalG.Text = ""
            txt_finalW.Text = ""
        End Try


    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox.Show()
    End Sub
    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click
        End     'Quit
    End Sub
End Class
