' Reads the program's command line as XML and shows it as a tree in tv1. The trigger element's
' "type" attribute and a "document" attribute from the second child's children are captured as it
' goes. A "checkin" type then looks that document up in the vault and inserts one matching row
' into a Documents table over ADO.
Imports System.IO

Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim s As String = ""

        Dim X1 As Xml.XmlNode, X2 As Xml.XmlNode, Xdoc As Xml.XmlDocument
        Dim X3 As Xml.XmlNode, X4 As Xml.XmlNode, X5 As Xml.XmlNode
        Dim C3 As Xml.XmlNodeList, C4 As Xml.XmlNodeList, C5 As Xml.XmlNodeList, C2 As Xml.XmlNodeList, C1 As Xml.XmlNodeList
        Dim A5 As Xml.XmlAttribute, A4 As Xml.XmlAttribute, A3 As Xml.XmlAttribute, A2 As Xml.XmlAttribute, A1 As Xml.XmlAttribute
        Dim Ax1 As Xml.XmlAttributeCollection, Ax2 As Xml.XmlAttributeCollection, Ax3 As Xml.XmlAttributeCollection, Ax4 As Xml.XmlAttributeCollection, Ax5 As Xml.XmlAttributeCollection
        Dim sXmlTrigger As String, Sxmlstuff() As String, Sloc As String
        Dim Strigger As String, Sdocument As String
        Dim n As TreeNode, n1 As TreeNode, n2 As TreeNode, N3 As TreeNode, N4 As TreeNode

        TextBox1.Text = Command()

        Sxmlstuff = Split(Command)
        Sxmlstuff(0) = ""
        sXmlTrigger = Join(Sxmlstuff)
        ' Split on spaces, blanking the first token, and Join leave a leading space; Mid then also
        ' drops the next character and the last one. For example, x "<a/>" joins to ` "<a/>"` (7
        ' characters), and Mid(s, 3, 4) gives <a/>.
        sXmlTrigger = Mid(sXmlTrigger, 3, Len(sXmlTrigger) - 3)

        Xdoc = New Xml.XmlDocument
        Xdoc.InnerXml = sXmlTrigger

        Strigger = ""
        Sdocument = ""

        ' The second top-level node holds the data: child 0 must be the trigger element and child
        ' 1 the document list.
        X1 = Xdoc.FirstChild
        n = tv1.Nodes.Add(X1.Name)

        ' shows the document node
        X2 = X1.NextSibling
        n1 = n.Nodes.Add(X2.Name)

        ' get all the trigger attributes 
        X3 = X2.ChildNodes(0)
        n2 = n1.Nodes.Add(X3.Name)
        Ax1 = X3.Attributes

        For Each A1 In Ax1
            ' The key is element.attribute and the shown text is name = value.
            n2.Nodes.Add(X3.Name & "." & A1.Name, A1.Name & " = " & A1.Value)
            If A1.Name = "type" Then Strigger = A1.Value
        Next

        ' show all nodes under the document
        X3 = X2.ChildNodes(1)
        N3 = n1.Nodes.Add(X3.Name)

        For Each X4 In X3.ChildNodes
            N4 = N3.Nodes.Add(X4.Name)
            Ax2 = X4.Attributes
            For Each A2 In Ax2
                N4.Nodes.Add(X4.Name & "." & A2.Name, A2.Name & " = " & A2.Value)
                ' When several children carry a document attribute, the last one wins.
                If A2.Name = "document" Then Sdocument = A2.Value
            Next
        Next

        ' An empty or unrecognised type only shows the tree.
        Select Case Strigger
            Case ""
            Case "checkin"
                QueryTheVaultUpdateTheDatabase(Sdocument)
        End Select

    End Sub

    Sub QueryTheVaultUpdateTheDatabase(ByVal Filename As String)
        Dim Qvault As New PDMWorks.PDMWConnection
        Dim ADOcon As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        Dim Qdoc As PDMWorks.PDMWDocument

        Qvault.Login("pdmwadmin", "YOUR_PASSWORD", "localhost", 40000, 30000)
        Qdoc = Qvault.GetSpecificDocument(Filename, "")

        ADOcon.Open("File name=C:\data\SWWorld 2007\PDMWorks\PDMWorksDatabase.udl")

        ' A dynamic cursor with optimistic locking lets AddNew and Update insert through this
        ' recordset.
        rs.Open("Select * from Documents ", ADOcon, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        Try
            ' When the vault returns Nothing for the file, no row is added, but Finally still
            ' closes everything.
            If Not Qdoc Is Nothing Then
                rs.AddNew()
                ' change this to include all the fields for your database
                rs.Fields("Project").Value = Qdoc.Project
                rs.Fields("FileName").Value = Qdoc.Name
                rs.Fields("Revision").Value = Qdoc.Revision
                rs.Fields("Owner").Value = Qdoc.Owner
                rs.Fields("Modified").Value = Qdoc.DateModified
                rs.Fields("Description").Value = Qdoc.Description
                rs.Fields("FileNumber").Value = Qdoc.Number
                rs.Update()
            End If
        Finally
            rs.Close()
            ADOcon.Close()
            Qvault.Logout()
        End Try

    End Sub

End Class
