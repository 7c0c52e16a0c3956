' Microsoft.Reporting.WinForms - a plain stand-in for Microsoft's report viewer control, which no
' package registry serves for Mono. It holds only the members CALRILIN calls. RefreshReport reads the
' report definition (RDLC) from the embedded resource, takes the data source that the definition's
' DataSet names, keeps the rows that the definition's filters keep (a field Equal a parameter or a
' constant; a filter on a parameter that was not set is not applied) and shows the definition's
' fields of those rows, in their order, in a read-only grid. No layout, no expressions, no printing.

Namespace Global.Microsoft.Reporting.WinForms

    ''' <summary>Zeigt einen lokalen Bericht als schreibgeschützte Tabelle.</summary>
    Public Class ReportViewer
        Inherits Control

        Private ReadOnly _grid As New DataGridView()

        Public Sub New()
            _grid.Name = "ReportGrid"
            _grid.Dock = DockStyle.Fill
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            Controls.Add(_grid)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport()

        ''' <summary>Die zuletzt angezeigten Zeilen (Spalten = Felder der Berichtsdefinition).</summary>
        Public ReadOnly Property ShownRows As DataTable

        Public Sub RefreshReport()
            Try
                _ShownRows = LocalReport.Render()
                _grid.DataSource = _ShownRows
            Catch ex As LocalProcessingException
                Throw
            Catch ex As Exception
                Throw New LocalProcessingException("Bei der lokalen Berichtsverarbeitung ist ein Fehler aufgetreten.", ex)
            End Try
        End Sub
    End Class

    Public Class LocalReport
        Private _resource As String
        Private _assembly As Assembly
        Private ReadOnly _parameters As New Dictionary(Of String, ReportParameter)(StringComparer.Ordinal)

        Public ReadOnly Property DataSources As New ReportDataSourceCollection()

        ''' <summary>Name der eingebetteten Berichtsdefinition, z.B. "CALRILIN.Abrechnung.rdlc".</summary>
        Public Property ReportEmbeddedResource As String
            Get
                Return _resource
            End Get
            <MethodImpl(MethodImplOptions.NoInlining)>
            Set(value As String)
                ' The definition lives in the caller's assembly, not in this one.
                If value <> _resource Then _parameters.Clear()
                _resource = value
                _assembly = Assembly.GetCallingAssembly()
            End Set
        End Property

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            Try
                If parameters Is Nothing Then Throw New ArgumentNullException(NameOf(parameters))
                Dim declared = Children(Child(LoadDefinition(), "ReportParameters"), "ReportParameter").
                    Select(Function(p) CStr(p.Attribute("Name"))).ToList()
                For Each p In parameters
                    If Not declared.Contains(p.Name) Then
                        Throw New ArgumentException("Der Berichtsparameter '" & p.Name & "' ist im Bericht '" & _resource & "' nicht definiert.")
                    End If
                Next
                For Each p In parameters
                    _parameters(p.Name) = p
                Next
            Catch ex As Exception
                Throw New LocalProcessingException("Bei der lokalen Berichtsverarbeitung ist ein Fehler aufgetreten.", ex)
            End Try
        End Sub

        Friend Function Render() As DataTable
            ' Only the first DataSet of the definition is read. Render here is a Friend method
            ' that returns a DataTable, whereas the public LocalReport.Render takes a format name
            ' and returns the rendered bytes.
            Dim dataSet = Children(Child(LoadDefinition(), "DataSets"), "DataSet").FirstOrDefault()
            If dataSet Is Nothing Then Throw New InvalidOperationException("Der Bericht '" & _resource & "' enthält kein DataSet.")
            Dim dataSetName = CStr(dataSet.Attribute("Name"))
            Dim source = DataSources(dataSetName)
            If source Is Nothing Then Throw New InvalidOperationException("Für das DataSet '" & dataSetName & "' wurde keine Datenquelle angegeben.")

            ' Field name -> DataField (column of the data source)
            Dim fields As New List(Of KeyValuePair(Of String, String))
            For Each f In Children(Child(dataSet, "Fields"), "Field")
                Dim dataField = Child(f, "DataField")
                fields.Add(New KeyValuePair(Of String, String)(CStr(f.Attribute("Name")), If(dataField Is Nothing, CStr(f.Attribute("Name")), dataField.Value.Trim())))
            Next

            ' DataField -> the texts it must equal
            Dim filters As New List(Of KeyValuePair(Of String, List(Of String)))
            For Each f In Children(Child(dataSet, "Filters"), "Filter")
                Dim op = TextOf(Child(f, "Operator"))
                Dim expression = Regex.Match(TextOf(Child(f, "FilterExpression")), "^=\s*Fields!(\w+)\.Value$")
                ' Any filter other than Equal on a plain field reference throws
                ' NotSupportedException here, while the real report processor evaluates other
                ' operators and arbitrary expressions.
                If op <> "Equal" OrElse Not expression.Success Then
                    Throw New NotSupportedException("Filter '" & TextOf(Child(f, "FilterExpression")) & " " & op & "' wird nicht unterstützt.")
                End If
                Dim fieldName = expression.Groups(1).Value
                Dim field = fields.FirstOrDefault(Function(x) x.Key = fieldName)
                Dim wanted As New List(Of String)
                Dim applies = True
                For Each v In Children(Child(f, "FilterValues"), "FilterValue")
                    Dim parameter = Regex.Match(TextOf(v), "^=\s*Parameters!(\w+)\.Value$")
                    Dim given As ReportParameter = Nothing
                    If Not parameter.Success Then
                        wanted.Add(TextOf(v))
                    ElseIf _parameters.TryGetValue(parameter.Groups(1).Value, given) Then
                        wanted.AddRange(given.Values.Cast(Of String)().Select(Function(s) TextOf(s)))
                    Else
                        applies = False
                    End If
                Next
                If applies Then filters.Add(New KeyValuePair(Of String, List(Of String))(If(field.Value, fieldName), wanted))
            Next

            Dim shown As New DataTable(dataSetName)
            For Each f In fields
                shown.Columns.Add(f.Key, GetType(Object))
            Next
            For Each item In RowsOf(source.Value)
                Dim row = item
                ' Rows are matched by comparing trimmed text, so a value 5 matches the text "5" or
                ' " 5". The real processor compares the evaluated, typed values.
                If filters.All(Function(flt) flt.Value.Contains(TextOf(FieldValue(row, flt.Key)))) Then
                    shown.Rows.Add(fields.Select(Function(fd) FieldValue(row, fd.Value)).ToArray())
                End If
            Next
            Return shown
        End Function

        Private Function LoadDefinition() As XElement
            If String.IsNullOrEmpty(_resource) Then Throw New InvalidOperationException("Es wurde keine Berichtsdefinition angegeben.")
            Dim stream As IO.Stream = Nothing
            Dim assemblies As New List(Of Assembly)
            If _assembly IsNot Nothing Then assemblies.Add(_assembly)
            assemblies.AddRange(AppDomain.CurrentDomain.GetAssemblies())
            For Each a In assemblies
                If stream IsNot Nothing Then Exit For
                Try
                    If Not a.IsDynamic Then stream = a.GetManifestResourceStream(_resource)
                Catch ex As NotSupportedException
                End Try
            Next
            If stream Is Nothing Then Throw New InvalidOperationException("Die Berichtsdefinition '" & _resource & "' wurde nicht gefunden.")
            Using stream
                Return XDocument.Load(stream).Root
            End Using
        End Function

        Private Shared Function Children(parent As XElement, localName As String) As IEnumerable(Of XElement)
            If parent Is Nothing Then Return Enumerable.Empty(Of XElement)()
            Return parent.Elements().Where(Function(x) x.Name.LocalName = localName)
        End Function

        Private Shared Function Child(parent As XElement, localName As String) As XElement
            Return Children(parent, localName).FirstOrDefault()
        End Function

        Private Shared Function TextOf(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is XElement Then Return CType(value, XElement).Value.Trim()
            Return Convert.ToString(value).Trim()
        End Function

        ' DataTable (its DefaultView), DataView, BindingSource or any IEnumerable
        Private Shared Function RowsOf(value As Object) As IEnumerable
            Dim bs = TryCast(value, BindingSource)
            If bs IsNot Nothing Then
                If bs.List IsNot Nothing AndAlso bs.List.Count > 0 Then Return bs.List
                If TypeOf bs.DataSource Is DataSet AndAlso Not String.IsNullOrEmpty(bs.DataMember) Then
                    Return RowsOf(CType(bs.DataSource, DataSet).Tables(bs.DataMember))
                End If
                If bs.DataSource IsNot Nothing AndAlso Not TypeOf bs.DataSource Is DataSet Then Return RowsOf(bs.DataSource)
                Return If(bs.List, New Object() {})
            End If
            If TypeOf value Is IListSource Then Return CType(value, IListSource).GetList()
            If TypeOf value Is IEnumerable Then Return CType(value, IEnumerable)
            If value Is Nothing Then Return New Object() {}
            Return New Object() {value}
        End Function

        Private Shared Function FieldValue(item As Object, name As String) As Object
            Dim view = TryCast(item, DataRowView)
            If view IsNot Nothing Then
                Return If(view.Row.Table.Columns.Contains(name), view(name), DBNull.Value)
            End If
            Dim row = TryCast(item, DataRow)
            If row IsNot Nothing Then
                Return If(row.Table.Columns.Contains(name), row(name), DBNull.Value)
            End If
            Dim prop = TypeDescriptor.GetProperties(item).Find(name, False)
            If prop Is Nothing Then Return DBNull.Value
            Return If(prop.GetValue(item), DBNull.Value)
        End Function
    End Class

    Public NotInheritable Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)

        Friend Sub New()
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As ReportDataSource
            Get
                Return Me.FirstOrDefault(Function(d) d.Name = name)
            End Get
        End Property
    End Class

    Public Class ReportDataSource
        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public Property Name As String
        ''' <summary>DataTable, DataView, BindingSource oder IEnumerable.</summary>
        Public Property Value As Object
    End Class

    Public Class ReportParameter
        Public Sub New()
        End Sub

        Public Sub New(name As String, value As String)
            Me.Name = name
            Values.Add(value)
        End Sub

        Public Property Name As String
        Public ReadOnly Property Values As New StringCollection()
    End Class

    Public Class LocalProcessingException
        Inherits Exception

        Public Sub New(message As String, innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

End Namespace
