' Stands in for the Crystal Reports engine (a renderer and printer that can't be had here).
' A report file is plain text, one report object a line:
'   section kind name left top shows
' kind is field or text; a field shows a column of the data source, written @Name a formula
' field, written 'text' that text; a text object shows the rest of the line. Shows written
' ?Column first prints the object only in rows where that Boolean column is true. Left and Top are twips.
Imports System.Collections.Generic
Imports System.Data
Imports System.IO
Imports System.Text

Namespace CrystalReports.Engine

    Public Class ReportDocument
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition
        Private data As DataTable
        Private file As String

        ''' <summary>Setting it loads the report file; a path written with backslashes works.</summary>
        Public Property FileName As String
            Get
                Return file
            End Get
            Set(ByVal value As String)
                file = value.Replace("\"c, Path.DirectorySeparatorChar)
                ReportDefinition.Sections.Clear()
                For Each line As String In IO.File.ReadAllLines(file)
                    If line.Trim() = "" OrElse line.StartsWith("#") Then Continue For
                    Dim parts() As String = line.Split(New Char() {" "c}, 6)
                    Dim item As ReportObject = If(parts(1) = "text", New TextObject(), CType(New FieldObject(), ReportObject))
                    item.Name = parts(2)
                    item.Left = CInt(parts(3))
                    item.Top = CInt(parts(4))
                    item.Shows = If(parts.Length > 5, parts(5), "")
                    If item.Shows.StartsWith("?") Then
                        item.ShowsWhen = item.Shows.Substring(1, item.Shows.IndexOf(" "c) - 1)
                        item.Shows = item.Shows.Substring(item.Shows.IndexOf(" "c) + 1)
                    End If
                    Dim number As Integer = CInt(parts(0))
                    If Not ReportDefinition.Sections.ContainsKey(number) Then ReportDefinition.Sections.Add(number, New Section)
                    ReportDefinition.Sections(number).ReportObjects.Add(item.Name, item)
                Next
            End Set
        End Property

        Public Sub SetDataSource(ByVal dataSource As DataTable)
            data = dataSource
        End Sub

        ''' <summary>Prints the rendering to standard output.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            For copy As Integer = 1 To nCopies
                Console.Write(Render())
            Next
        End Sub

        ''' <summary>A line "Name (Left, Top): value" an object, the details section (2) once a data row.</summary>
        Public Function Render() As String
            Dim text As New StringBuilder
            Dim rowCount As Integer = If(data Is Nothing, 0, data.Rows.Count)
            Dim numbers As New List(Of Integer)(ReportDefinition.Sections.Keys)
            numbers.Sort()
            For Each number As Integer In numbers
                Dim rows As Integer = If(number = 2, rowCount, 1)
                For row As Integer = 0 To rows - 1
                    For Each item As ReportObject In ReportDefinition.Sections(number).ReportObjects.Values
                        If item.ShowsWhen <> "" AndAlso (row >= rowCount OrElse Not CBool(data.Rows(row)(item.ShowsWhen))) Then Continue For
                        text.AppendLine(String.Format("{0} ({1}, {2}): {3}", item.Name, item.Left, item.Top, ValueOf(item, row)))
                    Next
                Next
            Next
            Return text.ToString()
        End Function

        Private Function ValueOf(ByVal item As ReportObject, ByVal row As Integer) As String
            If TypeOf item Is TextObject Then Return item.Shows
            If item.Shows.StartsWith("'") Then Return item.Shows.Trim("'"c)
            If item.Shows.StartsWith("@") Then Return DataDefinition.FormulaFields(item.Shows.Substring(1)).Text.Trim("'"c)
            If row >= If(data Is Nothing, 0, data.Rows.Count) OrElse Not data.Columns.Contains(item.Shows) Then Return ""
            Return data.Rows(row)(item.Shows).ToString()
        End Function
    End Class

    ''' <summary>A typed report: loads the report file named after its class from beside the program.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Sub New()
            FileName = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Me.GetType().Name & ".rpt")
        End Sub
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Dictionary(Of Integer, Section)
    End Class

    Public Class Section
        Public ReadOnly Property ReportObjects As New Dictionary(Of String, ReportObject)
    End Class

    Public MustInherit Class ReportObject
        Public Property Name As String
        Public Property Left As Integer
        Public Property Top As Integer
        Friend Property Shows As String
        Friend Property ShowsWhen As String = ""
    End Class

    Public Class FieldObject
        Inherits ReportObject
    End Class

    Public Class TextObject
        Inherits ReportObject
    End Class

    Public Class DataDefinition
        Public ReadOnly Property FormulaFields As New FormulaFieldDefinitions
    End Class

    Public Class FormulaFieldDefinitions
        Private ReadOnly fields As New Dictionary(Of String, FormulaFieldDefinition)

        Default Public ReadOnly Property Item(ByVal name As String) As FormulaFieldDefinition
            Get
                If Not fields.ContainsKey(name) Then fields.Add(name, New FormulaFieldDefinition)
                Return fields(name)
            End Get
        End Property
    End Class

    Public Class FormulaFieldDefinition
        Public Property Text As String = ""
    End Class

End Namespace
