' When the button is clicked, streams the XML file at the typed path and collects every attribute
' value and text value in document order. The values are added to the list box only after the
' reader is closed.
Imports System.Xml
Imports System.IO.File
Imports System.String

Public Class FrmXML
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim objReader As New XmlTextReader(txtCaminhoXML.Text)
        ' With no resolver, external DTDs and entities are not fetched.
        objReader.XmlResolver = Nothing
        Dim lista As New ArrayList
        Dim sDado As String
        Using objReader
            While objReader.Read()
                Select Case objReader.NodeType
                    Case Xml.XmlNodeType.Element
                        If objReader.HasAttributes Then
                            ' Steps through each attribute of the element and returns False after
                            ' the last one.
                            While (objReader.MoveToNextAttribute())
                                lista.Add(objReader.Value)
                            End While
                        End If
                    ' Only Text nodes are kept, so CDATA and whitespace nodes are skipped.
                    Case Xml.XmlNodeType.Text
                        lista.Add(objReader.Value)
                End Select
            End While
        End Using
        For Each sDado In lista
            ListBox1.Items.Add(sDado)
        Next
    End Sub
       
End Class
