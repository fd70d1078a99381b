Namespace talvovio
Public Class Class_xml

    ''' <summary>
    ''' Overwrites settings.xml in the user's local application-data folder with a Table root
    ''' holding four Product records, one per argument. Id 1 holds server, 2 holds password, 3 holds
    ''' user and 4 holds dbbase, each value in Product_price. The read functions below look values
    ''' up by these ids, so the id order here must stay in step with them. It returns True whenever
    ''' no exception is raised.
    ''' </summary>
    Public Shared Function Write_xml(ByVal server As String, ByVal password As String _
                               , ByVal user As String, ByVal dbbase As String) As Boolean

        Dim myFile As String = Application.LocalUserAppDataPath & "\settings.xml"
        ' Any earlier settings file is discarded before the new one is written.
        If System.IO.File.Exists(myFile) Then System.IO.File.Delete(myFile)
        Dim writer As New System.Xml.XmlTextWriter(myFile, System.Text.Encoding.UTF8)
        ' Passing True writes standalone="yes" into the XML declaration.
        writer.WriteStartDocument(True)
        writer.Formatting = System.Xml.Formatting.Indented
        writer.Indentation = 2

        writer.WriteStartElement("Table")
        ' The Product_name values are fixed labels; only Product_id and Product_price are read
        ' back.
        createNode(1, "Product 1", server, writer)
        createNode(2, "Product 2", password, writer)
        createNode(3, "Product 3", user, writer)
        createNode(4, "Product 4", dbbase, writer)
        writer.WriteEndElement()

        writer.WriteEndDocument()
        ' Close flushes the buffered output and releases the file; without it the file may be left
        ' incomplete.
        writer.Close()
        Return True
    End Function
    ''' <summary>
    ''' Writes one Product element with Product_id, Product_name and Product_price children in that
    ''' order, each as escaped text. It must be called while the writer is inside an open element
    ''' such as Table. Every start is matched by an end, so the caller's nesting stays intact. It
    ''' always returns True.
    ''' </summary>
    Public Shared Function createNode(ByVal pID As String, ByVal pName As String, ByVal pPrice As String, _
                                    ByVal writer As System.Xml.XmlTextWriter) As Boolean
        writer.WriteStartElement("Product")

        writer.WriteStartElement("Product_id")
        writer.WriteString(pID)
        writer.WriteEndElement()

        writer.WriteStartElement("Product_name")
        writer.WriteString(pName)
        writer.WriteEndElement()

        writer.WriteStartElement("Product_price")
        writer.WriteString(pPrice)
        writer.WriteEndElement()

        writer.WriteEndElement()
        Return True

    End Function

    ''' <summary>
    ''' Reads the server value. It loads settings.xml, walks every /Table/Product node and keeps the
    ''' Product_price of the one whose Product_id is "1". If several match, the last one wins; if
    ''' none match, an empty string is returned. A missing file makes Load throw, and a Product
    ''' lacking any of the three children makes InnerText throw.
    ''' </summary>
    Public Shared Function read_server() As String
        Dim myFile As String = Application.LocalUserAppDataPath & "\settings.xml"

        Dim xdoc As New Xml.XmlDocument
        ' With no resolver, Load does not fetch external DTDs or entities.
        xdoc.XmlResolver = Nothing
        xdoc.Load(myFile)

        Dim xProducts As Xml.XmlNodeList = xdoc.DocumentElement.SelectNodes("/Table/Product")
        Dim _Product_id As String = ""
        Dim _Product_name As String = ""
        Dim _Product_price As String = ""
        Dim result_server As String = ""

        For Each xRunner As Xml.XmlNode In xProducts
            _Product_id = xRunner.SelectSingleNode("Product_id").InnerText
            _Product_name = xRunner.SelectSingleNode("Product_name").InnerText
            _Product_price = xRunner.SelectSingleNode("Product_price").InnerText
            If _Product_id = "1" Then
                result_server = _Product_price
            End If

        Next

        Return result_server

    End Function
    ''' <summary>
    ''' Same lookup as read_server, but for Product_id "3", which Write_xml fills with the user
    ''' argument.
    ''' </summary>
    Public Shared Function read_userid() As String
        Dim myFile As String = Application.LocalUserAppDataPath & "\settings.xml"

        Dim xdoc As New Xml.XmlDocument
        xdoc.XmlResolver = Nothing
        xdoc.Load(myFile)

        Dim xProducts As Xml.XmlNodeList = xdoc.DocumentElement.SelectNodes("/Table/Product")
        Dim _Product_id As String = ""
        Dim _Product_name As String = ""
        Dim _Product_price As String = ""
        Dim result_userid As String = ""

        For Each xRunner As Xml.XmlNode In xProducts
            _Product_id = xRunner.SelectSingleNode("Product_id").InnerText
            _Product_name = xRunner.SelectSingleNode("Product_name").InnerText
            _Product_price = xRunner.SelectSingleNode("Product_price").InnerText
            If _Product_id = "3" Then
                result_userid = _Product_price
            End If

        Next

        Return result_userid

    End Function
    ''' <summary>
    ''' Same lookup as read_server, but for Product_id "2", which Write_xml fills with the password
    ''' argument.
    ''' </summary>
    Public Shared Function read_pasrd() As String
        Dim myFile As String = Application.LocalUserAppDataPath & "\settings.xml"

        Dim xdoc As New Xml.XmlDocument
        xdoc.XmlResolver = Nothing
        xdoc.Load(myFile)

        Dim xProducts As Xml.XmlNodeList = xdoc.DocumentElement.SelectNodes("/Table/Product")
        Dim _Product_id As String = ""
        Dim _Product_name As String = ""
        Dim _Product_price As String = ""
        Dim result_pasrd As String = ""

        For Each xRunner As Xml.XmlNode In xProducts
            _Product_id = xRunner.SelectSingleNode("Product_id").InnerText
            _Product_name = xRunner.SelectSingleNode("Product_name").InnerText
            _Product_price = xRunner.SelectSingleNode("Product_price").InnerText
            If _Product_id = "2" Then
                result_pasrd = _Product_price
            End If

        Next

        Return result_pasrd

    End Function
    ''' <summary>
    ''' Same lookup as read_server, but for Product_id "4", which Write_xml fills with the dbbase
    ''' argument.
    ''' </summary>
    Public Shared Function read_dbbase() As String
        Dim myFile As String = Application.LocalUserAppDataPath & "\settings.xml"

        Dim xdoc As New Xml.XmlDocument
        xdoc.XmlResolver = Nothing
        xdoc.Load(myFile)

        Dim xProducts As Xml.XmlNodeList = xdoc.DocumentElement.SelectNodes("/Table/Product")
        Dim _Product_id As String = ""
        Dim _Product_name As String = ""
        Dim _Product_price As String = ""
        Dim result_dbbase As String = ""

        For Each xRunner As Xml.XmlNode In xProducts
            _Product_id = xRunner.SelectSingleNode("Product_id").InnerText
            _Product_name = xRunner.SelectSingleNode("Product_name").InnerText
            _Product_price = xRunner.SelectSingleNode("Product_price").InnerText
            If _Product_id = "4" Then
                result_dbbase = _Product_price
            End If

        Next

        Return result_dbbase

    End Function

End Class
End Namespace
