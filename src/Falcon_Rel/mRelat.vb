''' <summary>
''' Reports: the fields of a form, a caption and a value a line, in a print preview that prints to the default
''' printer.
''' </summary>
Public Module mRelat

    ''' <summary>The caption of a field: its label (Lbl_X for Txt_X, Txt_Id_X, Txt_Sg_X, Txt_Ds_X), a check box's own text.</summary>
    Private Function Get_Caption(ByVal pForm As Form, ByVal pControl As Control) As String
        If TypeOf pControl Is CheckBox Then Return pControl.Text
        Dim vKey As String = pControl.Name.Substring(4)
        If vKey.Length > 3 AndAlso {"Id_", "Sg_", "Ds_"}.Contains(vKey.Substring(0, 3)) Then vKey = vKey.Substring(3)
        Dim vLabels() As Control = pForm.Controls.Find("Lbl_" & vKey, True)
        Return If(vLabels.Length = 0, vKey.Replace("_", " ") & ":", vLabels(0).Text)
    End Function

    ''' <summary>Shows pControls of pForm (caption and value of each) in a print preview.</summary>
    Public Sub Imprimir_Campos(ByVal pForm As Form, ByVal pControls() As Control)
        Dim vLines As New List(Of String)
        For Each vControl As Control In pControls
            If TypeOf vControl Is CheckBox Then
                vLines.Add(Get_Caption(pForm, vControl) & " " & If(CType(vControl, CheckBox).Checked, "Sim", "Não"))
            ElseIf Not TypeOf vControl Is PictureBox Then
                vLines.Add(Get_Caption(pForm, vControl) & " " & vControl.Text)
            End If
        Next
        Using vDocument As New PrintDocument With {.DocumentName = pForm.Text},
              vFont As New Font("DejaVu Sans", 10), vTitle As New Font("DejaVu Sans", 14, FontStyle.Bold)
            AddHandler vDocument.PrintPage,
                Sub(sender As Object, e As PrintPageEventArgs)
                    Dim vTop As Single = e.MarginBounds.Top
                    e.Graphics.DrawString(pForm.Text, vTitle, Brushes.Black, e.MarginBounds.Left, vTop)
                    vTop += vTitle.GetHeight(e.Graphics) * 2
                    For Each vLine As String In vLines
                        e.Graphics.DrawString(vLine, vFont, Brushes.Black, e.MarginBounds.Left, vTop)
                        vTop += vFont.GetHeight(e.Graphics)
                    Next
                End Sub
            Using vPreview As New PrintPreviewDialog With {.Document = vDocument}
                vPreview.ShowDialog(pForm)
            End Using
        End Using
    End Sub

End Module
