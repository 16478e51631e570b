' Stand-in for Microsoft.Reporting.WinForms.LocalReport and its helpers (ReportDataSource,
' ReportParameter, Warning, CreateStreamCallback): it keeps the report's name, parameters and data
' sources, lays them out as plain text (GetContent) and Render writes that text as page images.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports System.ComponentModel
Imports System.IO
Imports System.Text

Namespace Microsoft.Reporting.WinForms

    Public Delegate Function CreateStreamCallback(ByVal name As String, ByVal extension As String, ByVal encoding As Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream

    Public Class Warning
        Public Property Message() As String
    End Class

    Public Class ReportParameter
        Private ReadOnly _values As New StringCollection()

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            _values.Add(value)
        End Sub

        Public Property Name() As String

        Public ReadOnly Property Values() As StringCollection
            Get
                Return _values
            End Get
        End Property
    End Class

    Public Class ReportDataSource
        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub

        Public Property Name() As String
        ''' <summary>A BindingSource, DataTable, DataView or any list.</summary>
        Public Property Value() As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
    End Class

    Public Class LocalReport
        Private ReadOnly _dataSources As New ReportDataSourceCollection()
        Private ReadOnly _parameters As New List(Of ReportParameter)()

        Public Property ReportEmbeddedResource() As String
        Public Property ReportPath() As String
        Public Property EnableExternalImages() As Boolean

        Public ReadOnly Property DataSources() As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        ''' <summary>A parameter set again under the same name replaces the earlier value.</summary>
        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                _parameters.RemoveAll(Function(x) String.Equals(x.Name, p.Name, StringComparison.OrdinalIgnoreCase))
                _parameters.Add(p)
            Next
        End Sub

        ''' <summary>The report as text: name, parameters, then the rows of each data source.</summary>
        Friend Function GetContent() As String
            Dim sb As New StringBuilder()
            ' LocalReport fails to render when no report definition is given, while this stub goes
            ' on and writes an empty name after "Report:".
            Dim reportName As String = If(String.IsNullOrEmpty(ReportEmbeddedResource), ReportPath, ReportEmbeddedResource)
            sb.Append("Report: ").Append(reportName).Append(vbLf)
            If _parameters.Count > 0 Then
                sb.Append(vbLf).Append("Parameters:").Append(vbLf)
                For Each p As ReportParameter In _parameters
                    Dim vals(p.Values.Count - 1) As String
                    p.Values.CopyTo(vals, 0)
                    sb.Append("  ").Append(p.Name).Append(" = ").Append(String.Join(", ", vals)).Append(vbLf)
                Next
            End If
            For Each ds As ReportDataSource In _dataSources
                AppendRows(sb, ds)
            Next
            Return sb.ToString()
        End Function

        Private Shared Sub AppendRows(ByVal sb As StringBuilder, ByVal ds As ReportDataSource)
            Dim list As Object = ds.Value
            If TypeOf list Is IListSource Then list = CType(list, IListSource).GetList()
            Dim rows As New List(Of String())()
            Dim props As PropertyDescriptorCollection = Nothing
            If TypeOf list Is ITypedList Then props = CType(list, ITypedList).GetItemProperties(Nothing)
            If TypeOf list Is IEnumerable Then
                For Each item As Object In CType(list, IEnumerable)
                    If props Is Nothing Then props = TypeDescriptor.GetProperties(item)
                    Dim cells(props.Count - 1) As String
                    For i As Integer = 0 To props.Count - 1
                        Dim v As Object = props(i).GetValue(item)
                        cells(i) = If(v Is Nothing OrElse TypeOf v Is DBNull, "", If(TypeOf v Is Byte(), "(" & CType(v, Byte()).Length & " bytes)", v.ToString()))
                    Next
                    rows.Add(cells)
                Next
            End If
            sb.Append(vbLf).Append("Data source ").Append(ds.Name).Append(" (").Append(rows.Count).Append(" rows)").Append(vbLf)
            If props Is Nothing OrElse props.Count = 0 Then Return
            Dim header(props.Count - 1) As String
            For i As Integer = 0 To props.Count - 1
                header(i) = props(i).Name
            Next
            rows.Insert(0, header)
            ' Each column as wide as its widest cell, at most 40 characters.
            Dim widths(props.Count - 1) As Integer
            For Each r As String() In rows
                For i As Integer = 0 To r.Length - 1
                    r(i) = r(i).Replace(vbCr, " ").Replace(vbLf, " ")
                    If r(i).Length > 40 Then r(i) = r(i).Substring(0, 40)
                    widths(i) = Math.Max(widths(i), r(i).Length)
                Next
            Next
            For Each r As String() In rows
                sb.Append(" ")
                For i As Integer = 0 To r.Length - 1
                    sb.Append(" ").Append(r(i).PadRight(widths(i))).Append(If(i < r.Length - 1, " |", ""))
                Next
                sb.Append(vbLf)
            Next
        End Sub

        ''' <summary>
        ''' Renders the report's text, one stream per page, as the code asks for it: format "Image",
        ''' OutputFormat EMF; PageWidth, PageHeight and the margins (in, cm or mm) from the device info.
        ''' </summary>
        Public Sub Render(ByVal format As String, ByVal deviceInfo As String, ByVal createStream As CreateStreamCallback, ByRef warnings As Warning())
            Dim info As XElement = If(String.IsNullOrEmpty(deviceInfo), New XElement("DeviceInfo"), XElement.Parse(deviceInfo))
            Dim outputFormat As String = If(info.Element("OutputFormat") Is Nothing, "EMF", info.Element("OutputFormat").Value.Trim())
            ' LocalReport renders the report definition's layout and also supports PDF, Excel and
            ' Word. This stub throws NotSupportedException for anything but Image with EMF, and it
            ' draws only the text from GetContent.
            If Not String.Equals(format, "Image", StringComparison.OrdinalIgnoreCase) OrElse Not String.Equals(outputFormat, "EMF", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("This stand-in renders format ""Image"" with OutputFormat EMF only.")
            End If
            ' This is always empty in this stub, while LocalReport returns the warnings its
            ' processing produced.
            warnings = New Warning() {}
            Const dpi As Integer = 96
            ' Where the device info gives no size or margin, LocalReport takes it from the report
            ' definition, but this stub falls back to letter size with half-inch margins. This
            ' stub also never reads MarginRight.
            Dim pageW As Integer = ToPixels(info, "PageWidth", 8.5, dpi)
            Dim pageH As Integer = ToPixels(info, "PageHeight", 11.0, dpi)
            Dim left As Integer = ToPixels(info, "MarginLeft", 0.5, dpi)
            Dim top As Integer = ToPixels(info, "MarginTop", 0.5, dpi)
            Dim bottom As Integer = ToPixels(info, "MarginBottom", 0.5, dpi)

            Using font As New Font(FontFamily.GenericMonospace, 8.0!)
                Dim lineH As Integer = CInt(Math.Ceiling(font.GetHeight(dpi)))
                Dim perPage As Integer = Math.Max(1, (pageH - top - bottom) \ lineH)
                Dim lines As String() = GetContent().TrimEnd(vbLf(0)).Split(vbLf(0))
                For first As Integer = 0 To lines.Length - 1 Step perPage
                    Dim name As String = If(first = 0, "", "Page" & (first \ perPage + 1))
                    Dim page As Stream = createStream(name, "emf", Nothing, "image/emf", False)
                    WriteEmf(lines.Skip(first).Take(perPage).ToList(), font, lineH, New Point(left, top), New Size(pageW, pageH), dpi, page)
                Next
            End Using
        End Sub

        Private Shared Function ToPixels(ByVal info As XElement, ByVal name As String, ByVal defaultInches As Double, ByVal dpi As Integer) As Integer
            Dim el As XElement = info.Element(name)
            If el Is Nothing Then Return CInt(defaultInches * dpi)
            Dim s As String = el.Value.Trim().ToLowerInvariant()
            Dim unitInches As Double = 1.0
            If s.EndsWith("cm") Then
                unitInches = 1 / 2.54
            ElseIf s.EndsWith("mm") Then
                unitInches = 1 / 25.4
            End If
            s = s.TrimEnd("i"c, "n"c, "c"c, "m"c)
            Return CInt(Double.Parse(s, Globalization.CultureInfo.InvariantCulture) * unitInches * dpi)
        End Function

        ''' <summary>
        ''' Writes a page as an enhanced metafile in device pixels: the text lines as filled outlines
        ''' (one EMR_POLYPOLYGON16 record drawn with a black brush), which Mono's metafile player draws.
        ''' </summary>
        Private Shared Sub WriteEmf(ByVal lines As List(Of String), ByVal font As Font, ByVal lineH As Integer, ByVal origin As Point, ByVal page As Size, ByVal dpi As Integer, ByVal stream As Stream)
            Dim counts As New List(Of Integer)()
            Dim points As New List(Of PointF)()
            Using path As New Drawing2D.GraphicsPath(Drawing2D.FillMode.Alternate)
                Dim emSize As Single = font.SizeInPoints * dpi / 72.0!
                For i As Integer = 0 To lines.Count - 1
                    If lines(i).Trim() <> "" Then path.AddString(lines(i), font.FontFamily, CInt(font.Style), emSize, New PointF(origin.X, origin.Y + i * lineH), StringFormat.GenericDefault)
                Next
                If path.PointCount > 0 Then
                    path.Flatten()
                    Dim types As Byte() = path.PathTypes
                    Dim pts As PointF() = path.PathPoints
                    For i As Integer = 0 To pts.Length - 1
                        ' A point of type 0 starts a new figure.
                        If (types(i) And 7) = 0 Then counts.Add(0)
                        counts(counts.Count - 1) += 1
                        points.Add(pts(i))
                    Next
                End If
            End Using

            Dim body As New MemoryStream()
            Dim bw As New BinaryWriter(body)
            Dim records As Integer = 5
            ' EMR_CREATEBRUSHINDIRECT (39), object 1, solid black; EMR_SELECTOBJECT (37) it;
            ' EMR_SETPOLYFILLMODE (19) ALTERNATE, so the holes of the letters stay open.
            bw.Write(39) : bw.Write(24) : bw.Write(1) : bw.Write(0) : bw.Write(0) : bw.Write(0)
            bw.Write(37) : bw.Write(12) : bw.Write(1)
            bw.Write(19) : bw.Write(12) : bw.Write(1)
            If counts.Count > 0 Then
                ' EMR_POLYPOLYGON16 (91): bounds, polygons, points, the count of each, the points.
                bw.Write(91) : bw.Write(32 + counts.Count * 4 + points.Count * 4)
                bw.Write(0) : bw.Write(0) : bw.Write(page.Width - 1) : bw.Write(page.Height - 1)
                bw.Write(counts.Count) : bw.Write(points.Count)
                For Each c As Integer In counts
                    bw.Write(c)
                Next
                For Each p As PointF In points
                    bw.Write(CShort(Math.Round(p.X))) : bw.Write(CShort(Math.Round(p.Y)))
                Next
                records += 1
            End If
            ' EMR_EOF (14): no palette entries.
            bw.Write(14) : bw.Write(20) : bw.Write(0) : bw.Write(16) : bw.Write(20)
            bw.Flush()

            Dim w As Integer = page.Width, h As Integer = page.Height
            Dim mmW As Integer = CInt(w * 25.4 / dpi), mmH As Integer = CInt(h * 25.4 / dpi)
            Const headerSize As Integer = 88
            Dim hw As New BinaryWriter(stream)
            ' EMR_HEADER (1): bounds in pixels, frame in 0.01 mm, signature " EMF", version, size,
            ' records, handles, reserved, no description, no palette, device size in pixels and mm.
            hw.Write(1) : hw.Write(headerSize)
            hw.Write(0) : hw.Write(0) : hw.Write(w - 1) : hw.Write(h - 1)
            hw.Write(0) : hw.Write(0) : hw.Write(mmW * 100) : hw.Write(mmH * 100)
            hw.Write(&H464D4520) : hw.Write(&H10000) : hw.Write(CInt(headerSize + body.Length)) : hw.Write(records)
            hw.Write(CShort(2)) : hw.Write(CShort(0)) : hw.Write(0) : hw.Write(0) : hw.Write(0)
            hw.Write(w) : hw.Write(h) : hw.Write(mmW) : hw.Write(mmH)
            hw.Write(body.ToArray())
            hw.Flush()
        End Sub
    End Class

End Namespace
