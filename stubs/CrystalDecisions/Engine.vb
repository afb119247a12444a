' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine), which is a
' Windows-only renderer that can't be had here. It keeps what the program gives a report (its
' data, its parameter values, the text and fonts of its named objects, its page margins) so the
' stand-in viewer can show that content, and the printer, copies and pages a print asks for; it
' lays nothing out and prints nothing.
'
' There is no .rpt layout behind a report, so the stand-in cannot know which objects a report
' has. ReportDefinition.Sections(i).ReportObjects(name) makes the object for a name the first
' time the program asks for it and hands back the same one after that, so what the program sets
' on it is what the viewer shows. The program holds such an object in a TextObject or in a
' FieldObject variable, and the stand-in cannot tell which one a name is, so every object is made
' as a FieldObject, which here is a kind of TextObject: either variable can hold it.
Imports System.ComponentModel
Imports System.Collections.Generic
Imports System.Data
Imports System.Drawing
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' A report: the data, parameter values, named objects and print options it was given. Site
    ''' comes from Component.
    ''' </summary>
    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _definition As New ReportDefinition()
        Private ReadOnly _printOptions As New PrintOptions()
        Private ReadOnly _tables As New List(Of DataTable)()
        Private ReadOnly _parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _definition
            End Get
        End Property

        Public ReadOnly Property PrintOptions As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        ''' <summary>
        ''' The report reads the data set's tables; a later call replaces what an earlier one gave.
        ''' </summary>
        Public Sub SetDataSource(ByVal dataSet As DataSet)
            _tables.Clear()
            For Each table As DataTable In dataSet.Tables
                _tables.Add(table)
            Next
        End Sub

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            _tables.Clear()
            _tables.Add(dataTable)
        End Sub

        ''' <summary>
        ''' Setting a parameter again replaces its value.
        ''' </summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            _parameters(name) = val
        End Sub

        ''' <summary>
        ''' Prints nothing: PrintOptions keeps the copies, collation and pages asked for, beside
        ''' its printer; a later print replaces them.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            _printOptions.Copies = nCopies
            _printOptions.Collated = collated
            _printOptions.StartPage = startPageN
            _printOptions.EndPage = endPageN
        End Sub

        ''' <summary>
        ''' The name the viewer shows for this report.
        ''' </summary>
        Friend Overridable ReadOnly Property Title As String
            Get
                Return Me.GetType().Name
            End Get
        End Property

        Friend ReadOnly Property Tables As List(Of DataTable)
            Get
                Return _tables
            End Get
        End Property

        Friend ReadOnly Property Parameters As Dictionary(Of String, Object)
            Get
                Return _parameters
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The base of the report classes generated from .rpt layouts; each names its layout.
    ''' </summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable ReadOnly Property ResourceName As String
            Get
                Return Nothing
            End Get
        End Property

        Friend Overrides ReadOnly Property Title As String
            Get
                If ResourceName Is Nothing Then Return MyBase.Title
                Return ResourceName
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Private ReadOnly _sections As New Sections()

        Public ReadOnly Property Sections As Sections
            Get
                Return _sections
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A report's sections by index, each made the first time it is asked for.
    ''' </summary>
    Public Class Sections
        Private ReadOnly _items As New SortedDictionary(Of Integer, Section)()

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                Dim found As Section = Nothing
                If Not _items.TryGetValue(index, found) Then
                    found = New Section()
                    _items.Add(index, found)
                End If
                Return found
            End Get
        End Property

        Friend ReadOnly Property All As IEnumerable(Of Section)
            Get
                Return _items.Values
            End Get
        End Property
    End Class

    Public Class Section
        Private ReadOnly _objects As New ReportObjects()

        Public ReadOnly Property ReportObjects As ReportObjects
            Get
                Return _objects
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A section's objects by name, each made the first time it is asked for (see the top of
    ''' this file). Names match whatever their case, as Visual Basic names do.
    ''' </summary>
    Public Class ReportObjects
        Private ReadOnly _byName As New Dictionary(Of String, ReportObject)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly _inOrder As New List(Of ReportObject)()

        Default Public ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                Dim found As ReportObject = Nothing
                If Not _byName.TryGetValue(name, found) Then
                    found = New FieldObject(name)
                    _byName.Add(name, found)
                    _inOrder.Add(found)
                End If
                Return found
            End Get
        End Property

        ''' <summary>
        ''' In the order the program first asked for them.
        ''' </summary>
        Friend ReadOnly Property All As IEnumerable(Of ReportObject)
            Get
                Return _inOrder
            End Get
        End Property
    End Class

    Public Class ReportObject
        Private ReadOnly _name As String

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Text is Nothing until the program sets it; the viewer lists only objects that have text.
    ''' </summary>
    Public Class TextObject
        Inherits ReportObject

        Friend Sub New(ByVal name As String)
            MyBase.New(name)
        End Sub

        Public Property Text As String

        Friend Property Font As Font

        Public Sub ApplyFont(ByVal font As Font)
            Me.Font = font
        End Sub
    End Class

    Public Class FieldObject
        Inherits TextObject

        Friend Sub New(ByVal name As String)
            MyBase.New(name)
        End Sub
    End Class

    ''' <summary>
    ''' Margins are in twips (1440 to the inch), zero until the program applies some. PaperSize
    ''' stays DefaultPaperSize: without a layout no report names a paper. PrinterName is Nothing
    ''' and Copies zero until the program names a printer and prints.
    ''' </summary>
    Public Class PrintOptions
        Private _margins As PageMargins

        Public Property PaperSize As PaperSize = PaperSize.DefaultPaperSize

        Public Property PrinterName As String

        Friend Property Copies As Integer
        Friend Property Collated As Boolean
        Friend Property StartPage As Integer
        Friend Property EndPage As Integer

        Public ReadOnly Property PageMargins As PageMargins
            Get
                Return _margins
            End Get
        End Property

        Public Sub ApplyPageMargins(ByVal margins As PageMargins)
            _margins = margins
        End Sub
    End Class

End Namespace
