' Stand-in for the report viewer control (Microsoft.Reporting.WinForms), which no registry here
' serves. It reads the embedded .rdlc, refuses a parameter that the report does not declare, and
' lays out the report's text boxes, tables and external images as plain controls, each value
' =Parameters!x.Value or =Fields!x.Value filled in. It does no paging, printing or export, and the
' display and zoom settings are only kept.
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Xml.Linq

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Class ReportParameter
        Public Property Name As String
        Public Property Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub
    End Class

    Public Class LocalReport
        Private embeddedResource As String
        Friend Definition As XElement
        Friend ReadOnly Values As New Dictionary(Of String, String)

        Public Property EnableExternalImages As Boolean
        Public ReadOnly Property DataSources As New ObjectModel.Collection(Of ReportDataSource)

        Public Property ReportEmbeddedResource As String
            Get
                Return embeddedResource
            End Get
            Set(ByVal value As String)
                embeddedResource = value
                Using stream As Stream = GetType(LocalReport).Assembly.GetManifestResourceStream(value)
                    If stream Is Nothing Then Throw New FileNotFoundException("The report definition '" & value & "' is not embedded.")
                    Definition = XDocument.Load(stream).Root
                End Using
                Values.Clear()
            End Set
        End Property

        Public Sub SetParameters(ByVal parameter As ReportParameter)
            If Not Definition.Descendants(Definition.Name.Namespace + "ReportParameter").Any(Function(p) p.@Name = parameter.Name) Then
                Throw New ArgumentException("An attempt was made to set a report parameter '" & parameter.Name & "' that is not defined in this report.")
            End If
            Values(parameter.Name) = parameter.Value
        End Sub

        ''' <summary>The rows of the named data source, or none.</summary>
        Friend Function Rows(ByVal dataSetName As String) As IEnumerable(Of DataRow)
            ' An empty data set name takes the first source, and an unsupplied source yields no
            ' rows, where the real viewer matches by name and reports a missing data source
            ' instance as an error.
            Dim source As ReportDataSource = DataSources.FirstOrDefault(Function(d) d.Name = dataSetName OrElse dataSetName = "")
            If source Is Nothing Then Return New DataRow() {}
            If TypeOf source.Value Is DataView Then Return CType(source.Value, DataView).Cast(Of DataRowView).Select(Function(v) v.Row)
            Return CType(source.Value, DataTable).Rows.Cast(Of DataRow)()
        End Function
    End Class

    ''' <summary>
    ''' A plain scrolling panel with no toolbar, unlike the real viewer control.
    ''' </summary>
    Public Class ReportViewer
        Inherits Panel

        Private Shared ReadOnly reference As New Regex("^=\s*(First\()?(Parameters|Fields)!(\w+)\.Value\s*(,\s*""(\w*)"")?\)?\s*$")

        Public ReadOnly Property LocalReport As New LocalReport
        Public Property ZoomMode As ZoomMode
        Public Property ZoomPercent As Integer = 100
        Public Property DisplayMode As DisplayMode

        Public Sub New()
            AutoScroll = True
            BackColor = Color.White
        End Sub

        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
            DisplayMode = mode
        End Sub

        Public Sub RefreshReport()
            Controls.Clear()
            Dim ns As XNamespace = LocalReport.Definition.Name.Namespace
            ' Only the body's top-level items are drawn, so a page header or footer never appears,
            ' unlike the real viewer.
            For Each item As XElement In LocalReport.Definition.Element(ns + "Body").Element(ns + "ReportItems").Elements()
                Dim left As Integer = Pixels(item, "Left"), top As Integer = Pixels(item, "Top")
                Select Case item.Name.LocalName
                    Case "Textbox"
                        AddLabel(item, Nothing, New Rectangle(left, top, Pixels(item, "Width"), Pixels(item, "Height")))
                    Case "Image"
                        Dim picture As New PictureBox With {.Bounds = New Rectangle(left, top, Pixels(item, "Width"), Pixels(item, "Height")), .SizeMode = PictureBoxSizeMode.Zoom, .BorderStyle = BorderStyle.FixedSingle}
                        Dim file As String = Evaluate(item.Element(ns + "Value").Value, Nothing)
                        ' Here the value is read as a plain file path, and a missing file leaves
                        ' an empty framed box.
                        If LocalReport.EnableExternalImages AndAlso IO.File.Exists(file) Then
                            picture.Image = Image.FromStream(New MemoryStream(IO.File.ReadAllBytes(file)))
                        End If
                        Controls.Add(picture)
                    Case "Tablix"
                        AddTable(item, left, top)
                End Select
            Next
        End Sub

        ''' <summary>
        ''' Lays out a table row by row; a row whose member holds a group repeats for each data row.
        ''' </summary>
        Private Sub AddTable(ByVal tablix As XElement, ByVal left As Integer, ByVal top As Integer)
            Dim ns As XNamespace = tablix.Name.Namespace
            Dim widths As List(Of Integer) = tablix.Descendants(ns + "TablixColumn").Select(Function(c) Pixels(c, "Width")).ToList()
            Dim members As List(Of XElement) = tablix.Element(ns + "TablixRowHierarchy").Descendants(ns + "TablixMember").ToList()
            Dim dataRows As List(Of DataRow) = LocalReport.Rows(CStr(tablix.Element(ns + "DataSetName"))).ToList()
            Dim index As Integer = 0
            For Each row As XElement In tablix.Descendants(ns + "TablixRow")
                Dim repeated As Boolean = members(index).Element(ns + "Group") IsNot Nothing
                For Each dataRow As DataRow In If(repeated, dataRows, New List(Of DataRow) From {Nothing})
                    Dim x As Integer = left
                    Dim cells As List(Of XElement) = row.Descendants(ns + "Textbox").ToList()
                    For c As Integer = 0 To cells.Count - 1
                        AddLabel(cells(c), dataRow, New Rectangle(x, top, widths(c), Pixels(row, "Height")))
                        x += widths(c)
                    Next
                    top += Pixels(row, "Height")
                Next
                index += 1
            Next
        End Sub

        ''' <summary>A text box as a label, with its alignment, size, weight and border.</summary>
        Private Sub AddLabel(ByVal textbox As XElement, ByVal dataRow As DataRow, ByVal bounds As Rectangle)
            Dim ns As XNamespace = textbox.Name.Namespace
            Dim size As String = CStr(textbox.Descendants(ns + "FontSize").FirstOrDefault())
            Dim label As New Label With {.Text = TextOf(textbox, dataRow), .Bounds = bounds}
            label.Font = New Font(label.Font.FontFamily, If(size Is Nothing, 10, Single.Parse(size.Replace("pt", ""), Globalization.CultureInfo.InvariantCulture)),
                                  If(CStr(textbox.Descendants(ns + "FontWeight").FirstOrDefault()) = "Bold", FontStyle.Bold, FontStyle.Regular))
            Select Case CStr(textbox.Descendants(ns + "TextAlign").FirstOrDefault())
                Case "Center" : label.TextAlign = ContentAlignment.MiddleCenter
                Case "Left" : label.TextAlign = ContentAlignment.MiddleLeft
                Case Else : label.TextAlign = ContentAlignment.MiddleRight
            End Select
            If textbox.Descendants(ns + "Border").Any() Then label.BorderStyle = BorderStyle.FixedSingle
            Controls.Add(label)
        End Sub

        ''' <summary>The text box's runs, each evaluated, one line a paragraph.</summary>
        Private Function TextOf(ByVal textbox As XElement, ByVal dataRow As DataRow) As String
            Dim ns As XNamespace = textbox.Name.Namespace
            Dim format As String = CStr(textbox.Descendants(ns + "Format").FirstOrDefault())
            Return String.Join(vbCrLf, textbox.Descendants(ns + "Paragraph").Select(
                Function(p) String.Concat(p.Descendants(ns + "Value").Select(Function(v) Evaluate(v.Value, dataRow, format)))))
        End Function

        ''' <summary>
        ''' A literal, a parameter, or a field of the given row; outside a table, First(...) and a
        ''' bare field read the first row of the data set.
        ''' </summary>
        Private Function Evaluate(ByVal expression As String, ByVal dataRow As DataRow, Optional ByVal format As String = Nothing) As String
            Dim m As Match = reference.Match(expression)
            ' Any expression other than a bare or First() reference shows as its own text, where
            ' the real viewer would compute it.
            If Not m.Success Then Return expression
            Dim name As String = m.Groups(3).Value
            If m.Groups(2).Value = "Parameters" Then
                Dim value As String = Nothing
                LocalReport.Values.TryGetValue(name, value)
                Return value
            End If
            If dataRow Is Nothing Then dataRow = LocalReport.Rows(m.Groups(5).Value).FirstOrDefault()
            If dataRow Is Nothing Then Return ""
            Dim field As Object = dataRow(name)
            If format IsNot Nothing AndAlso TypeOf field Is IFormattable Then Return CType(field, IFormattable).ToString(format, Nothing)
            Return Convert.ToString(field)
        End Function

        ''' <summary>A length of the report (2.5cm, 1in, 12pt, 5mm) in pixels at 96 per inch.</summary>
        Private Shared Function Pixels(ByVal element As XElement, ByVal name As String) As Integer
            Dim text As String = CStr(element.Element(element.Name.Namespace + name))
            If text Is Nothing Then Return 0
            Dim number As Double = Double.Parse(text.Substring(0, text.Length - 2), Globalization.CultureInfo.InvariantCulture)
            Select Case text.Substring(text.Length - 2)
                Case "cm" : Return CInt(number * 96 / 2.54)
                Case "mm" : Return CInt(number * 96 / 25.4)
                Case "pt" : Return CInt(number * 96 / 72)
                Case Else : Return CInt(number * 96)
            End Select
        End Function
    End Class

End Namespace
