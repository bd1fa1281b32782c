''' <summary>
''' Tests drive the two XML-reading forms through their UI and check which form the application
''' starts with. Each form test writes XML to a temp file, puts the path in the form's text box,
''' clicks Button1 and compares the list box items in order. A nested subclass of the application
''' class sets the command line and asks it to create the main form.
''' </summary>
Public Class FormTests
    ''' <summary>
    ''' Each call writes to a fresh temp file and returns its path, so tests never share input.
    ''' </summary>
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
            ' Each element's attribute values come before its text, so livro id 1 yields "1",
            ' "pt", then "Dom Casmurro".
            Assert.Equal({"Centro", "1", "pt", "Dom Casmurro", "2", "Iracema"}, frm.ListBox1.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub Form2ListsStudentThenEachAddress()
        Using frm As New Form2()
            frm.Show()
            frm.txtNomeArquivo.Text = Arquivo("<Alunos><Nome>Ana</Nome><Sobrenome>Silva</Sobrenome><RA>123</RA>" &
                "<Endereco tipo=""residencial""><Rua>Rua A</Rua><Numero>10</Numero><Bairro>Centro</Bairro><Cidade>Campinas</Cidade><CEP>13000</CEP></Endereco>" &
                "<Endereco tipo=""comercial""><Rua>Rua B</Rua><Numero>20</Numero><Bairro>Cambui</Bairro><Cidade>Santos</Cidade><CEP>11000</CEP></Endereco></Alunos>")
            frm.Button1.PerformClick()
            ' Each Endereco's tipo attribute value precedes its five child values.
            Assert.Equal({"Ana", "Silva", "123", "residencial", "Rua A", "10", "Centro", "Campinas", "13000",
                          "comercial", "Rua B", "20", "Cambui", "Santos", "11000"}, frm.lstDados.Items.Cast(Of String)())
        End Using
    End Sub

    ' Runs the start's choice of main form for the given command line.
    Private Class Inicio
        Inherits Global.LendoArquivosXML.My.MyApplication

        Public Function FormPrincipal(args As String()) As System.Windows.Forms.Form
            ' The command line must be set before OnCreateMainForm, which reads it to pick the
            ' form.
            InternalCommandLine = New ReadOnlyCollection(Of String)(args)
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Theory>
    <InlineData("Form2", GetType(Form2))>
    <InlineData("", GetType(FrmXML))>
    Public Sub StartOpensForm2OnlyWhenAskedFor(argumento As String, esperado As Type)
        ' An empty argument expects FrmXML.
        Using frm = New Inicio().FormPrincipal({argumento})
            Assert.IsType(esperado, frm)
        End Using
    End Sub
End Class
