''' <summary>Each test opens Editar on a database of its own, made from the shipped schema.</summary>
Public Class EditarTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own randomly named file in the temp folder, and Dispose deletes it, so
    ''' edits made by one test never reach another.
    ''' </summary>
    Private ReadOnly banco As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".db")
    ''' <summary>
    ''' The codes include [ ] * % and ' so the search tests can check that these are matched as
    ''' literal characters. P7 is inserted first and is the row the editor shows on opening.
    ''' </summary>
    Private ReadOnly codigos() As String = {"P7", "IG4", "E36", "X[*%]1", "W'4"}

    Public Sub New()
        ' The shipped schema script must create the table before the inserts below can run.
        Executar(IO.File.ReadAllText("Pontos.sql"))
        Dim figura As New IO.MemoryStream()
        ' The 4×4 PNG lets the opening test check the picture's width, and every row stores these
        ' same bytes.
        Using imagem As New Drawing.Bitmap(4, 4)
            imagem.Save(figura, Drawing.Imaging.ImageFormat.Png)
        End Using
        For Each codigo As String In codigos
            ' Values go in column order, so P7 gets "Nome P7", "Função P7" and "Local P7", which
            ' the tests later expect in the text boxes.
            Executar("INSERT INTO Pontos VALUES (?, ?, ?, ?, ?)", codigo, "Nome " & codigo, "Função " & codigo, "Local " & codigo, figura.ToArray())
        Next
        ' This must be set before any Editar is built, because PontosTableAdapter reads the
        ' connection string in its constructor.
        ATLAS.My.MySettings.Default("ATLASConnectionString") = "Data Source=" & banco
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(banco)
    End Sub

    ''' <summary>
    ''' Opens a fresh connection for each call and binds the values to the ?s by position. It
    ''' returns the first column of the first row, which lets it serve for both setup and read-back.
    ''' </summary>
    Private Function Executar(ByVal sql As String, ByVal ParamArray valores() As Object) As Object
        Using conexao As New SqliteConnection("Data Source=" & banco)
            conexao.Open()
            Using cmd As New SqliteCommand(sql, conexao)
                For Each valor As Object In valores
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = valor})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Function Abrir() As ATLAS.Editar
        Dim editor As New ATLAS.Editar()
        editor.Show()
        Application.DoEvents()
        Return editor
    End Function

    <Fact>
    Public Sub EditorAbreComOsPontosCarregados()
        Using editor As ATLAS.Editar = Abrir()
            Assert.Equal(codigos.Length, editor.PontosDataGridView.Rows.Count)
            Assert.Equal("P7", editor.PontoTextBox.Text)
            Assert.Equal("Nome P7", editor.NomeChinesTextBox.Text)
            Assert.Equal("Função P7", editor.FunçãoTextBox.Text)
            Assert.Equal("Local P7", editor.LocalizaçãoTextBox.Text)
            Assert.Equal(4, editor.FiguraPontoPictureBox.Image.Width)
        End Using
    End Sub

    ' Unescaped, [ ] * % and ' would match every point or break the filter.
    <Theory>
    <InlineData("I", "IG4")>
    <InlineData("[*%]", "X[*%]1")>
    <InlineData("'", "W'4")>
    Public Sub BuscaMostraOsPontosCujoCodigoContemOTexto(ByVal texto As String, ByVal esperado As String)
        Using editor As ATLAS.Editar = Abrir()
            ' Starting on the last row, W'4, shows that filtering moves the current record to the
            ' match.
            editor.PontosBindingSource.Position = codigos.Length - 1
            editor.TextBox1.Text = texto
            ' For example, "I" appears only in IG4, and "[*%]" must match only X[*%]1 rather than
            ' act as a wildcard.
            Assert.Equal({esperado}, Visiveis(editor))
            Assert.Equal(esperado, editor.PontoTextBox.Text)
            editor.TextBox1.Text = ""
            ' Clearing the text brings back all five rows in their original order.
            Assert.Equal(codigos, Visiveis(editor))
        End Using
    End Sub

    Private Shared Function Visiveis(ByVal editor As ATLAS.Editar) As String()
        ' Column 0 of the grid is taken to be the point's code.
        Return editor.PontosDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(linha) CStr(linha.Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub SalvarGravaFuncaoELocalizacaoEditadas()
        Using editor As ATLAS.Editar = Abrir()
            editor.FunçãoTextBox.Focus()
            editor.FunçãoTextBox.Text = "Nova função"
            editor.LocalizaçãoTextBox.Focus()
            editor.LocalizaçãoTextBox.Text = "Novo local"
            ' Mono's Form.Validate does nothing; leaving the box, as a click on Salvar does, pushes its text into the row.
            editor.Button1.Focus()
            editor.PontosBindingNavigatorSaveItem.PerformClick()
        End Using
        ' The check runs after the editor is disposed, so it sees only what was written to the
        ' file, and it reads both columns in one query.
        Assert.Equal("Nova função|Novo local", Executar("SELECT Função || '|' || Localização FROM Pontos WHERE Ponto = ?", "P7"))
    End Sub

    <Fact>
    Public Sub SalvarAvisaQuandoOBancoNaoGrava()
        Dim titulos As New List(Of String)
        Using editor As ATLAS.Editar = Abrir(), relogio As New Timer() With {.Interval = 200}
            ' Answers Yes to each message box that Salvar shows, and keeps its title.
            AddHandler relogio.Tick, Sub()
                                         ' The editor is the only other open form, so any extra
                                         ' form is a message box. Setting DialogResult closes it
                                         ' and lets the click continue.
                                         For Each aviso As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot editor).ToArray()
                                             titulos.Add(aviso.Text)
                                             aviso.DialogResult = DialogResult.Yes
                                         Next
                                     End Sub
            relogio.Start()
            editor.FunçãoTextBox.Focus()
            editor.FunçãoTextBox.Text = "Nova função"
            editor.Button1.Focus()
            ' With P7 removed from the file, the UPDATE keyed on the row's original Ponto changes
            ' no row, so saving fails.
            Executar("DELETE FROM Pontos WHERE Ponto = ?", "P7")
            editor.Button1.PerformClick()
        End Using
        Assert.Equal({"ATENÇÃO", "ERRO"}, titulos)
    End Sub

    <Fact>
    Public Sub UpdateAllGravaLinhaNovaEApagada()
        Using editor As ATLAS.Editar = Abrir()
            Dim nova As DataRowView = CType(editor.PontosBindingSource.AddNew(), DataRowView)
            nova("Ponto") = "VG20"
            nova.EndEdit()
            ' Index 1 is IG4, so UpdateAll writes one insert and one delete, which gives a count
            ' of 2.
            editor.PontosBindingSource.RemoveAt(1)
            Assert.Equal(2, editor.TableAdapterManager.UpdateAll(editor.ATLASDataSet))
        End Using
        Assert.Equal("E36,P7,VG20,W'4,X[*%]1", Executar("SELECT group_concat(Ponto) FROM (SELECT Ponto FROM Pontos ORDER BY Ponto)"))
    End Sub

    <Fact>
    Public Sub SairFechaOEditor()
        Dim editor As ATLAS.Editar = Abrir()
        editor.Button2.PerformClick()
        ' Closing a form shown with Show disposes it, so no Using is needed here.
        Assert.True(editor.IsDisposed)
    End Sub
End Class
