''' <summary>
''' Edits rows of the Pontos table in ATLASDataSet. On load the table adapter fills the table, and
''' each change to the search box re-filters the binding source on the ponto column and binds the
''' grid to it. Both save paths call Validate and EndEdit before UpdateAll, so the edit still open
''' in the current field reaches the dataset before the TableAdapterManager writes changes back.
''' </summary>
Public Class Editar

    Private Sub PontosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PontosBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.PontosBindingSource.EndEdit()
        ' Unlike Button1, this save path asks no confirmation and catches no exception.
        Me.TableAdapterManager.UpdateAll(Me.ATLASDataSet)

    End Sub

    Private Sub Editar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PontosTableAdapter.Fill(Me.ATLASDataSet.Pontos)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim R As MsgBoxResult
            R = MsgBox("Tem certeza que deseja alterar o conteúdo?", MsgBoxStyle.YesNo, "ATENÇÃO")

            ' Only a Yes answer saves; No leaves pending edits in the dataset unsaved.
            If R = MsgBoxResult.Yes Then
                Me.Validate()
                Me.PontosBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.ATLASDataSet)
                ' Refilling after the update reloads the table from the database, so the grid
                ' shows the stored values.
                Me.PontosTableAdapter.Fill(Me.ATLASDataSet.Pontos)
            End If

        Catch ex As Exception
            ' Any exception from validation, the update or the refill ends here, and the message
            ' is shown instead of propagating.
            MsgBox("Não foi possível salvar: " & ex.Message, MsgBoxStyle.Critical, "ERRO")
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MsgBox("Aqui você pode EDITAR o conteúdo de Banco de Dados." _
               & vbCrLf & vbCrLf _
               & "* Você pode EDITAR" & vbCrLf _
               & "   - Nome em chinês" & vbCrLf _
               & "   - A função" & vbCrLf _
               & "   - A localização" & vbCrLf _
               & "      OBS: Vale lembrar que os dados serão alterados permanentemente." & vbCrLf _
               & "              Portanto, confira todos os dados antes de salvar." & vbCrLf _
               & vbCrLf _
               & "* PROCEDIMENTOS" & vbCrLf _
               & "1- Altere conteúdo dos campos de acordo com a necessidade" & vbCrLf _
               & "2- Salve", , "Ajuda")

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Runs on every keystroke, so the filter is rebuilt for each character typed or deleted.
        carregaDadosPONTOS(TextBox1.Text)

    End Sub

    Private Sub carregaDadosPONTOS(ByVal Texto As String)
        Dim busca As New System.Text.StringBuilder()
        ' In a DataColumn LIKE expression, brackets, * and % are wildcard syntax, so they are
        ' wrapped in brackets to match literally, and a quote is doubled to stay inside the string
        ' literal; for example 50% becomes 50[%].
        For Each c As Char In Texto
            If c = "["c OrElse c = "]"c OrElse c = "*"c OrElse c = "%"c Then
                busca.Append("[").Append(c).Append("]")
            ElseIf c = "'"c Then
                busca.Append("''")
            Else
                busca.Append(c)
            End If
        Next
        PontosBindingSource.DataSource = ATLASDataSet.Pontos
        ' Under Mono a filter that keeps fewer points than the current position leaves the position past
        ' the end (stale fields, and a click on the grid throws); starting from the first point avoids it.
        PontosBindingSource.Position = 0
        ' The pattern is wrapped in % on both sides, so it matches the typed text anywhere in
        ' ponto; typing 50% gives ponto LIKE'%50[%]%'.
        PontosBindingSource.Filter = "ponto LIKE'%" & busca.ToString() & "%'"
        PontosDataGridView.DataSource = PontosBindingSource
    End Sub

End Class
