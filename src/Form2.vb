' When the button is clicked, loads the XML file whose path the user typed and adds its values to
' a list box. It first adds the first three children of the Alunos root. Then, for each Endereco
' element under the root, it adds the tipo attribute and the first five children, in document
' order.
Imports System.Xml

Public Class Form2
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim xmlDoc As XmlDocument = New XmlDocument
        ' With no resolver, external resources such as a DTD are not fetched during Load.
        xmlDoc.XmlResolver = Nothing

        Dim strNomeArquivo As String = txtNomeArquivo.Text
        xmlDoc.Load(strNomeArquivo)

        ' Children are read by position, so a missing root or a missing child throws an exception.
        Dim strNome As String = xmlDoc.SelectSingleNode("Alunos").ChildNodes(0).InnerText
        Dim strSobrenome As String = xmlDoc.SelectSingleNode("Alunos").ChildNodes(1).InnerText
        Dim strRA As String = xmlDoc.SelectSingleNode("Alunos").ChildNodes(2).InnerText

        lstDados.Items.Add(strNome)
        lstDados.Items.Add(strSobrenome)
        lstDados.Items.Add(strRA)

        Dim xmlNodes As XmlNodeList = xmlDoc.SelectNodes("/Alunos/Endereco")

        For Each xmlNode As XmlNode In xmlNodes
            lstDados.Items.Add(xmlNode.Attributes.GetNamedItem("tipo").Value)
            lstDados.Items.Add(xmlNode.ChildNodes.Item(0).InnerText)
            lstDados.Items.Add(xmlNode.ChildNodes.Item(1).InnerText)
            lstDados.Items.Add(xmlNode.ChildNodes.Item(2).InnerText)
            lstDados.Items.Add(xmlNode.ChildNodes.Item(3).InnerText)
            lstDados.Items.Add(xmlNode.ChildNodes.Item(4).InnerText)
        Next

    End Sub

End Class
