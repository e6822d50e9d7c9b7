' Stands in for Microsoft ReportViewer (Microsoft.Reporting.WinForms): ReportViewer, LocalReport,
' ReportDataSource, ReportParameter. No .rdlc layout is read; the viewer shows as plain text the
' report's parameters and the rows of its data sources as they are when it is refreshed, Render("PDF")
' writes the same text as a small PDF and PrintDialog prints it.
Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class Warning
    End Class

    Public Class RenderingCompleteEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Function CreateStreamCallback(ByVal name As String, ByVal extension As String, ByVal encoding As Global.System.Text.Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As IO.Stream

    Public Class ReportParameter
        Friend ReadOnly Name, Value As String
        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name : Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        ' A BindingSource (its current list, filter applied) or a DataTable.
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public Property ReportEmbeddedResource As String
        ''' <summary>
        ''' Stored and never read in this stub, whereas the real LocalReport uses it to allow images
        ''' that come from outside the report.
        ''' </summary>
        Public Property EnableExternalImages As Boolean
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Private ReadOnly parameters As New Dictionary(Of String, String)

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                Me.parameters(p.Name) = p.Value
            Next
        End Sub

        ' The report's name, from its ReportPath or ReportEmbeddedResource.
        Private ReadOnly Property Title As String
            Get
                Return IO.Path.GetFileNameWithoutExtension((If(ReportPath, ReportEmbeddedResource) & "").Replace("\", "/"))
            End Get
        End Property

        ''' <summary>The report as lines of text: its name, its parameters, then each data source's rows.</summary>
        Friend Function Lines() As List(Of String)
            Dim result As New List(Of String) From {Title}
            For Each p In parameters
                result.Add(p.Key & ": " & p.Value)
            Next
            For Each source As ReportDataSource In DataSources
                Dim list As IList = If(TypeOf source.Value Is ComponentModel.IListSource, CType(source.Value, ComponentModel.IListSource).GetList(), TryCast(source.Value, IList))
                If list Is Nothing Then Continue For
                Dim columns = ListBindingHelper.GetListItemProperties(list).Cast(Of ComponentModel.PropertyDescriptor)().Where(Function(c) Not GetType(IList).IsAssignableFrom(c.PropertyType)).ToList()
                result.Add("")
                result.Add(source.Name & " (" & list.Count & ")")
                result.Add(String.Join(" | ", columns.Select(Function(c) c.Name)))
                For Each row In list
                    result.Add(String.Join(" | ", columns.Select(Function(c) Convert.ToString(c.GetValue(row)))))
                Next
            Next
            Return result.SelectMany(Function(line) line.Split({vbCrLf, vbLf, vbCr}, StringSplitOptions.None)).ToList()
        End Function

        ''' <summary>Breaks the lines into lines of at most width characters.</summary>
        Friend Shared Function Wrap(ByVal lines As List(Of String), ByVal width As Integer) As List(Of String)
            Dim result As New List(Of String)
            For Each line As String In lines
                Do
                    result.Add(Left(line, width))
                    line = Mid(line, width + 1)
                Loop While line.Length > 0
            Next
            Return result
        End Function

        ''' <summary>Writes the report as a PDF (Courier 9 pt, pages as deviceInfo's PageWidth and PageHeight,
        ''' else Letter) into the stream that createStream gives; other formats are not supported.</summary>
        Public Sub Render(ByVal format As String, ByVal deviceInfo As String, ByVal createStream As CreateStreamCallback, <Global.System.Runtime.InteropServices.Out> ByRef warnings As Warning())
            ' Only PDF is accepted here; the real LocalReport also renders Excel, Word and image
            ' formats through the same Render call.
            If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then Throw New NotSupportedException("Rendering format not supported: " & format)
            Dim w As Double = Length(deviceInfo, "PageWidth", 612), h As Double = Length(deviceInfo, "PageHeight", 792)
            Dim text = Wrap(Lines(), CInt(Math.Max(10, (w - 72) / 5.4)))
            Dim perPage As Integer = CInt(Math.Max(1, Math.Floor((h - 72) / 11)))
            Dim pages As Integer = CInt(Math.Ceiling(text.Count / perPage))
            Dim objects As New List(Of String) From {"<</Type/Catalog/Pages 2 0 R>>",
                "<</Type/Pages/Count " & pages & "/MediaBox[0 0 " & Pt(w) & " " & Pt(h) & "]/Kids[" & String.Join(" ", Enumerable.Range(0, pages).Select(Function(i) 4 + 2 * i & " 0 R")) & "]>>",
                "<</Type/Font/Subtype/Type1/BaseFont/Courier/Encoding/WinAnsiEncoding>>"}
            For page As Integer = 0 To pages - 1
                Dim content As New Global.System.Text.StringBuilder("BT /F1 9 Tf 11 TL 36 " & Pt(h - 36) & " Td")
                For Each line As String In text.Skip(page * perPage).Take(perPage)
                    content.Append(" T* (" & line.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj")
                Next
                content.Append(" ET")
                objects.Add("<</Type/Page/Parent 2 0 R/Resources<</Font<</F1 3 0 R>>>>/Contents " & 5 + 2 * page & " 0 R>>")
                objects.Add("<</Length " & content.Length & ">>" & vbLf & "stream" & vbLf & content.ToString() & vbLf & "endstream")
            Next
            ' Windows-1252 is one byte a character, so offsets in the string are offsets in the file.
            Dim pdf As New Global.System.Text.StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i As Integer = 0 To objects.Count - 1
                offsets.Add(pdf.Length)
                pdf.Append(i + 1 & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Integer = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & objects.Count + 1 & vbLf & "0000000000 65535 f " & vbLf)
            For Each offset As Integer In offsets
                pdf.Append(offset.ToString("D10") & " 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<</Size " & objects.Count + 1 & "/Root 1 0 R>>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Dim bytes As Byte() = Global.System.Text.Encoding.GetEncoding(1252).GetBytes(pdf.ToString())
            Dim stream As IO.Stream = createStream(Title, "pdf", Nothing, "application/pdf", False)
            stream.Write(bytes, 0, bytes.Length)
            stream.Flush()
            ' Always empty in this stub, whereas the real Render returns the warnings raised while
            ' the report was processed.
            warnings = New Warning() {}
        End Sub

        Private Shared Function Pt(ByVal value As Double) As String
            Return value.ToString("0.##", Globalization.CultureInfo.InvariantCulture)
        End Function

        ''' <summary>A length such as 8.5in, 210mm, 21cm or 612pt from deviceInfo's tag, in points.</summary>
        Private Shared Function Length(ByVal deviceInfo As String, ByVal tag As String, ByVal otherwise As Double) As Double
            Dim m = Text.RegularExpressions.Regex.Match(deviceInfo & "", "<" & tag & ">\s*([0-9.]+)\s*(in|mm|cm|pt)?\s*</" & tag & ">", Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not m.Success Then Return otherwise
            Dim value As Double = Double.Parse(m.Groups(1).Value, Globalization.CultureInfo.InvariantCulture)
            Select Case m.Groups(2).Value.ToLowerInvariant()
                Case "mm" : Return value * 72 / 25.4
                Case "cm" : Return value * 72 / 2.54
                Case "pt" : Return value
                Case Else : Return value * 72
            End Select
        End Function
    End Class

    ''' <summary>
    ''' Derives from TextBox and shows the report as text; the real ReportViewer is a UserControl
    ''' with its own toolbar and rendered pages.
    ''' </summary>
    Public Class ReportViewer
        Inherits TextBox

        Public ReadOnly Property LocalReport As New LocalReport
        ''' <summary>
        ''' These three are only stored and nothing here reads them, whereas the real viewer zooms
        ''' its page and shows or hides its document map button by them.
        ''' </summary>
        Public Property ZoomMode As ZoomMode = WinForms.ZoomMode.Percent
        Public Property ZoomPercent As Integer = 100
        Public Property ShowDocumentMapButton As Boolean = True
        Public Event RenderingComplete As EventHandler(Of RenderingCompleteEventArgs)

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            WordWrap = False
            ScrollBars = ScrollBars.Both
        End Sub

        ''' <summary>The text view has one layout for both modes.</summary>
        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
        End Sub

        Public Sub RefreshReport()
            Text = String.Join(vbCrLf, LocalReport.Lines())
            [Select](0, 0)
            ' Raised before RefreshReport returns; the real WinForms viewer processes the report
            ' in the background and raises RenderingComplete once it is done.
            RaiseEvent RenderingComplete(Me, New RenderingCompleteEventArgs())
        End Sub

        ''' <summary>Shows the print dialog and prints the report's text (monospace 9 pt) on the chosen printer.</summary>
        Public Function PrintDialog() As DialogResult
            Using dialog As New Global.System.Windows.Forms.PrintDialog(), document As New Drawing.Printing.PrintDocument(), printFont As New Font(FontFamily.GenericMonospace, 9)
                dialog.Document = document
                Dim result As DialogResult = dialog.ShowDialog()
                If result <> DialogResult.OK Then Return result
                Dim lines As List(Of String) = Nothing, index As Integer = 0
                AddHandler document.PrintPage,
                    Sub(sender As Object, e As Drawing.Printing.PrintPageEventArgs)
                        ' Drawn in points (MarginBounds is in hundredths of an inch): Mono draws Display units as points.
                        e.Graphics.PageUnit = GraphicsUnit.Point
                        Dim m As Rectangle = e.MarginBounds, lineHeight As Single = printFont.GetHeight(e.Graphics)
                        Dim bounds As New RectangleF(m.X * 0.72F, m.Y * 0.72F, m.Width * 0.72F, m.Height * 0.72F)
                        If lines Is Nothing Then lines = LocalReport.Wrap(LocalReport.Lines(), CInt(Math.Max(10, bounds.Width / 5.4)))
                        Dim y As Single = bounds.Top
                        Do While index < lines.Count AndAlso y + lineHeight <= bounds.Bottom
                            e.Graphics.DrawString(lines(index), printFont, Brushes.Black, bounds.Left, y)
                            index += 1 : y += lineHeight
                        Loop
                        e.HasMorePages = index < lines.Count
                    End Sub
                document.Print()
                Return result
            End Using
        End Function
    End Class

End Namespace
