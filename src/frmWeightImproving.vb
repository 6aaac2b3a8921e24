''' <summary>
''' Shows each improving parameter name from Weight_Factor_Improving beside its weight from
''' weight_value_improving, or beside 10 while that list is empty. On OK, the weight list is
''' refilled in grid row order and the dialog closes, but only when every row is within 1 to 100;
''' otherwise the list keeps its weights.
''' </summary>
Public Class frmWeightImproving

    Private Sub Weight_Form_Improving_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DataGridView1.Rows.Clear()
            If weight_value_improving.Count = 0 Then
                For Each item As String In Weight_Factor_Improving
                    DataGridView1.Rows.Add(item, "10")
                Next
            Else
                For I = 0 To Weight_Factor_Improving.Count - 1
                    DataGridView1.Rows.Add(Weight_Factor_Improving(I), weight_value_improving(I))
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim newWeights As New List(Of Integer)
            For I = 0 To Weight_Factor_Improving.Count - 1
                If DataGridView1.Rows(I).Cells("Weight").Value.ToString <= 100 And DataGridView1.Rows(I).Cells("Weight").Value.ToString >= 1 Then
                    newWeights.Add(CInt(DataGridView1.Rows(I).Cells("Weight").Value.ToString))
                Else
                    MsgBox("Range of the weight factor only 1-100,please key in another value", MsgBoxStyle.Information, "Matrix+")
                    Exit Sub
                End If
            Next
            weight_value_improving.Clear()
            weight_value_improving.AddRange(newWeights)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

End Class
