' Stand-in for the report viewer control of Microsoft.Reporting.WinForms (local processing mode).
' Plain renderer: RefreshReport lists the rows of each data source and the hyperlinks that the
' embedded report definition (.rdlc) holds; clicking a link raises Hyperlink and opens the link
' only when no handler cancelled it.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)
        ''' <summary>
        ''' EnableHyperlinks is stored but never read here: links are listed and clickable whatever
        ''' its value, while LocalReport uses it to permit hyperlinks.
        ''' </summary>
        Public Property ReportEmbeddedResource As String
        Public Property EnableHyperlinks As Boolean

        ''' <summary>Reads the report definition from the loaded assembly that embeds it.</summary>
        Friend Function LoadDefinition() As XDocument
            For Each asm In AppDomain.CurrentDomain.GetAssemblies()
                If asm.IsDynamic OrElse Not asm.GetManifestResourceNames().Contains(ReportEmbeddedResource) Then Continue For
                Using s = asm.GetManifestResourceStream(ReportEmbeddedResource)
                    Return XDocument.Load(s)
                End Using
            Next
            Throw New InvalidOperationException("Die Berichtsdefinition '" & ReportEmbeddedResource & "' wurde nicht gefunden.")
        End Function
    End Class

    Public Class HyperlinkEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public Sub New(ByVal hyperlink As String)
            _hyperlink = hyperlink
        End Sub
        Private _hyperlink As String
        Public ReadOnly Property Hyperlink As String
            Get
                Return _hyperlink
            End Get
        End Property
    End Class

    Public Delegate Sub HyperlinkEventHandler(ByVal sender As Object, ByVal e As HyperlinkEventArgs)

    Public Class ReportViewer
        Inherits UserControl

        Public Event Hyperlink As HyperlinkEventHandler

        Private ReadOnly _report As New LocalReport
        Private ReadOnly _page As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .Padding = New Padding(8), .BackColor = Drawing.Color.White}

        Public Sub New()
            Controls.Add(_page)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _report
            End Get
        End Property

        ''' <summary>Renders the report anew from its definition and its current data sources.</summary>
        Public Sub RefreshReport()
            Dim parts As New List(Of Control)
            Try
                Dim rdl = _report.LoadDefinition()
                For Each dsName In rdl.Descendants().Where(Function(x) x.Name.LocalName = "DataSet").Select(Function(x) CStr(x.Attribute("Name")))
                    If Not _report.DataSources.Any(Function(d) d.Name = dsName) Then
                        Throw New InvalidOperationException("Für das Dataset '" & dsName & "' wurde keine Datenquelle angegeben.")
                    End If
                Next
                ' The report layout is not rendered here: each data source becomes a heading and a
                ' read-only grid of its rows, whatever the definition's tables, text boxes or
                ' grouping say.
                For Each ds In _report.DataSources
                    Dim rows = Snapshot(ds.Value)
                    Dim grid As New DataGridView With {.Name = ds.Name, .ReadOnly = True, .AllowUserToAddRows = False,
                        .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .Dock = DockStyle.Top, .DataSource = rows,
                        .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}
                    grid.Height = grid.ColumnHeadersHeight + (rows.Rows.Count + 1) * grid.RowTemplate.Height
                    parts.Add(New Label With {.Text = ds.Name, .Dock = DockStyle.Top, .Font = New Drawing.Font(Font, Drawing.FontStyle.Bold)})
                    parts.Add(grid)
                Next
                For Each link In rdl.Descendants().Where(Function(x) x.Name.LocalName = "Hyperlink")
                    Dim box = link.Ancestors().FirstOrDefault(Function(x) x.Name.LocalName = "Textbox")
                    Dim text = If(box Is Nothing, Nothing, box.Descendants().FirstOrDefault(Function(x) x.Name.LocalName = "Value"))
                    ' Only a constant ="..." expression is resolved. Any other expression, such as
                    ' one with Fields!, is shown as written, where ReportViewer would evaluate it.
                    Dim target = Literal(link.Value)
                    Dim lbl As New LinkLabel
                    AddHandler lbl.LinkClicked, Sub(s, e) OnLinkClicked(target)
                    lbl.Text = If(text Is Nothing, target, Literal(text.Value))
                    lbl.Tag = target
                    lbl.AutoSize = True
                    lbl.Dock = DockStyle.Top
                    parts.Add(lbl)
                Next
            Catch ex As Exception
                parts.Clear()
                parts.Add(New Label With {.Text = ex.Message, .Dock = DockStyle.Top, .AutoSize = True, .ForeColor = Drawing.Color.DarkRed})
            End Try
            _page.SuspendLayout()
            For Each alt In _page.Controls.Cast(Of Control)().ToList()
                alt.Dispose()
            Next
            For i = parts.Count - 1 To 0 Step -1
                _page.Controls.Add(parts(i))
            Next
            _page.ResumeLayout()
        End Sub

        ''' <summary>Copies the rows the data source holds now (a report shows its data as of rendering).</summary>
        Private Shared Function Snapshot(ByVal source As Object) As System.Data.DataTable
            Dim table As New System.Data.DataTable
            Dim props = ListBindingHelper.GetListItemProperties(source)
            For Each p As System.ComponentModel.PropertyDescriptor In props
                table.Columns.Add(p.Name, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
            Next
            Dim rows = TryCast(ListBindingHelper.GetList(source), IEnumerable)
            If rows Is Nothing Then Return table
            For Each item In rows
                table.Rows.Add(props.Cast(Of System.ComponentModel.PropertyDescriptor)().Select(Function(p) If(p.GetValue(item), DBNull.Value)).ToArray())
            Next
            Return table
        End Function

        ''' <summary>A constant expression ="..." gives its text; anything else is taken as written.</summary>
        Private Shared Function Literal(ByVal value As String) As String
            value = value.Trim()
            If value.StartsWith("=""") AndAlso value.EndsWith("""") AndAlso value.Length >= 3 Then
                Return value.Substring(2, value.Length - 3).Replace("""""", """")
            End If
            Return value
        End Function

        Private Sub OnLinkClicked(ByVal target As String)
            Dim e As New HyperlinkEventArgs(target)
            RaiseEvent Hyperlink(Me, e)
            If Not e.Cancel Then Diagnostics.Process.Start(target)
        End Sub
    End Class
End Namespace
