Public Class FormTests
    Private Shared Function Arquivo(xml As String) As String
        Dim caminho As String = Path.GetTempFileName()
        File.WriteAllText(caminho, xml)
        Return caminho
    End Function

    <Fact>
    Public Sub FrmXMLListsAttributeValuesBeforeTextsInDocumentOrder()
        Using frm As New FrmXML()
            frm.Show()
            frm.txtCaminhoXML.Text = Arquivo("<livros loja=""Centro""><livro id=""1"" lang=""pt"">Dom Casmurro</livro><livro id=""2"">Iracema</livro></livros>")
            frm.Button1.PerformClick()
            Assert.Equal({"Centro", "1", "pt", "Dom Casmurro", "2", "Iracema"}, frm.ListBox1.Items.Cast(Of String)())
        End Using
    End Sub
End Class
