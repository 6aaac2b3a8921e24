''' <summary>
''' Shows each stopping parameter name from Weight_Factor_Stopping beside its weight from
''' weight_value_stopping, or beside 10 while that list is empty. On OK, the weight list is refilled
''' in grid row order and the dialog closes, but only when every row passes the range check;
''' otherwise the list keeps its weights. The two lists are matched by index.
''' </summary>
Public Class frmWeightStopping

    Private Sub Weight_Form_Stopping_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DataGridView1.Rows.Clear()
            If weight_value_stopping.Count = 0 Then
                For Each item As String In Weight_Factor_Stopping
                    DataGridView1.Rows.Add(item, "10")
                Next
            Else
                For I = 0 To Weight_Factor_Stopping.Count - 1
                    DataGridView1.Rows.Add(Weight_Factor_Stopping(I), weight_value_stopping(I))
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim newWeights As New List(Of Integer)
            For I = 0 To Weight_Factor_Stopping.Count - 1
                ' Each text is converted to a number before comparing, so "1.4" passes and CInt
                ' stores 1. Non-numeric or empty cells throw and are reported below.
                If DataGridView1.Rows(I).Cells("Weight").Value.ToString <= 100 And DataGridView1.Rows(I).Cells("Weight").Value.ToString >= 1 Then
                    newWeights.Add(CInt(DataGridView1.Rows(I).Cells("Weight").Value.ToString))
                Else
                    MsgBox("Range of the weight factor only 1-100,please key in another value", MsgBoxStyle.Information, "Matrix+")
                    Exit Sub
                End If
            Next
            weight_value_stopping.Clear()
            weight_value_stopping.AddRange(newWeights)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

End Class
