' Stand-in for Microsoft Excel's object model (Microsoft.Office.Interop.Excel): one workbook with
' one worksheet, whose cells, addresses, formats and the two worksheet functions are handed to
' ClosedXML. Only the members the add-in calls, plus what the Excel stand-in program (the host
' example) needs to edit cells, select them and recalculate.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlHAlign
        xlHAlignCenter = -4108
        xlHAlignLeft = -4131
    End Enum

    Public Interface _Application
        ReadOnly Property ActiveSheet As Object
        ReadOnly Property Selection As Object
        ReadOnly Property WorksheetFunction As WorksheetFunction
    End Interface

    Public Class Application
        Implements _Application

        ''' <summary>Raised by Calculate, as Excel raises it after each recalculation.</summary>
        Public Event AfterCalculate()

        Private ReadOnly Workbook As New XLWorkbook()
        Private ReadOnly sheet As Worksheet
        Private ReadOnly functions As New WorksheetFunction()
        Private selected As Object

        ''' <summary>True while a cell is in edit mode; Excel then disables FileNewDefault.</summary>
        Public Property EditMode As Boolean

        Public Sub New()
            sheet = New Worksheet(Workbook.Worksheets.Add("Sheet1"))
            selected = sheet.Range("A1")
        End Sub

        Public ReadOnly Property ActiveSheet As Object Implements _Application.ActiveSheet
            Get
                Return sheet
            End Get
        End Property

        Public Property Selection As Object Implements _Application.Selection
            Get
                Return selected
            End Get
            Set(value As Object)
                selected = value
            End Set
        End Property

        Public ReadOnly Property WorksheetFunction As WorksheetFunction Implements _Application.WorksheetFunction
            Get
                Return functions
            End Get
        End Property

        Public Sub Calculate()
            RaiseEvent AfterCalculate()
        End Sub
    End Class

    Public Class Worksheet
        Public ReadOnly Sheet As IXLWorksheet

        Public Sub New(sheet As IXLWorksheet)
            Me.Sheet = sheet
        End Sub

        Public ReadOnly Property Range(Cell1 As Object) As Range
            Get
                Return New Range(Sheet.Range(CStr(Cell1)))
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Sheet.Range(1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber))
            End Get
        End Property
    End Class

    Public Class Range
        Public ReadOnly XLRange As IXLRange

        Public Sub New(range As IXLRange)
            XLRange = range
        End Sub

        ''' <summary>Cells(row, column), counted from the range's first cell.</summary>
        Default Public ReadOnly Property Item(RowIndex As Object, ColumnIndex As Object) As Object
            Get
                Return New Range(XLRange.Cell(CInt(RowIndex), CInt(ColumnIndex)).AsRange())
            End Get
        End Property

        ''' <summary>The first cell's value (Nothing when empty); a date, a time or both is a Date, a
        ''' time alone being that time on 1899-12-30. Setting an array fills the cells left to
        ''' right; setting one value fills every cell.</summary>
        Public Property Value As Object
            Get
                Dim c = XLRange.FirstCell()
                If c.IsEmpty() Then Return Nothing
                Return If(c.DataType = XLDataType.TimeSpan, #12/30/1899#.Add(c.GetTimeSpan()), c.Value)
            End Get
            Set(v As Object)
                If TypeOf v Is Array Then
                    Dim a = DirectCast(v, Array)
                    For i As Integer = 0 To a.Length - 1
                        XLRange.Cell(1, i + 1).Value = a.GetValue(i)
                    Next
                Else
                    For Each c In XLRange.Cells()
                        c.Value = v
                    Next
                End If
            End Set
        End Property

        ''' <summary>The first cell's value as the cell shows it. A date or time, or a number with a
        ''' format string, is formatted by ExcelNumberFormat under the cell's format string; with a
        ''' built-in or General format a date shows as a time, a date, or both, as its value holds.</summary>
        Public ReadOnly Property Text As Object
            Get
                Dim c = XLRange.FirstCell()
                Dim moment = Value
                Dim format = c.Style.NumberFormat.Format
                If TypeOf moment Is Date Then
                    If format = "" Then format = If(moment.Date = #12/30/1899#, "h:mm:ss", If(moment.TimeOfDay.Ticks = 0, "m/d/yyyy", "m/d/yyyy h:mm"))
                ElseIf Not TypeOf moment Is Double OrElse format = "" Then
                    Return c.GetFormattedString()
                End If
                Return New ExcelNumberFormat.NumberFormat(format).Format(moment, Globalization.CultureInfo.InvariantCulture)
            End Get
        End Property

        Public WriteOnly Property ColumnWidth As Object
            Set(v As Object)
                Dim first = XLRange.RangeAddress.FirstAddress.ColumnNumber
                If TypeOf v Is Array Then
                    Dim a = DirectCast(v, Array)
                    For i As Integer = 0 To a.Length - 1
                        XLRange.Worksheet.Column(first + i).Width = CDbl(a.GetValue(i))
                    Next
                Else
                    XLRange.Worksheet.Columns(first, XLRange.RangeAddress.LastAddress.ColumnNumber).Width = CDbl(v)
                End If
            End Set
        End Property

        Public WriteOnly Property RowHeight As Object
            Set(v As Object)
                XLRange.Worksheet.Rows(XLRange.RangeAddress.FirstAddress.RowNumber, XLRange.RangeAddress.LastAddress.RowNumber).Height = CDbl(v)
            End Set
        End Property

        Public WriteOnly Property HorizontalAlignment As Object
            Set(v As Object)
                Restyle(Sub(s) s.Alignment.Horizontal = If(CInt(v) = XlHAlign.xlHAlignCenter, XLAlignmentHorizontalValues.Center, XLAlignmentHorizontalValues.Left))
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Public ReadOnly Property Interior As Interior
            Get
                Return New Interior(Me)
            End Get
        End Property

        Public ReadOnly Property Validation As Validation
            Get
                Return New Validation(XLRange)
            End Get
        End Property

        ' Whole columns or rows are worked on as far as the sheet is used, not over a million cells.
        Private Function Used() As IXLRange
            Dim a = XLRange.RangeAddress
            Dim ws = XLRange.Worksheet
            Dim lastRow = a.LastAddress.RowNumber
            Dim lastColumn = a.LastAddress.ColumnNumber
            If lastRow = XLHelper.MaxRowNumber Then lastRow = Math.Max(a.FirstAddress.RowNumber, If(ws.LastRowUsed(XLCellsUsedOptions.All)?.RowNumber(), 1))
            If lastColumn = XLHelper.MaxColumnNumber Then lastColumn = Math.Max(a.FirstAddress.ColumnNumber, If(ws.LastColumnUsed(XLCellsUsedOptions.All)?.ColumnNumber(), 1))
            Return ws.Range(a.FirstAddress.RowNumber, a.FirstAddress.ColumnNumber, lastRow, lastColumn)
        End Function

        ' Cell by cell: ClosedXML 0.95 drops a range's style change on cells whose formats were cleared.
        Friend Sub Restyle(change As Action(Of IXLStyle))
            For Each c In Used().Cells()
                change(c.Style)
            Next
        End Sub

        Public Sub Merge()
            XLRange.Merge()
        End Sub

        Public Sub ClearContents()
            Used().Clear(XLClearOptions.Contents)
        End Sub

        Public Sub ClearFormats()
            Used().Clear(XLClearOptions.AllFormats)
            Used().Unmerge()
        End Sub

        ''' <summary>Excel colours are numbers read as &amp;HBBGGRR.</summary>
        Friend Shared Function ToColor(v As Object) As XLColor
            Dim c = CInt(v)
            Return XLColor.FromArgb(c And &HFF, (c >> 8) And &HFF, (c >> 16) And &HFF)
        End Function
    End Class

    Public Class Font
        Private ReadOnly r As Range

        Public Sub New(range As Range)
            r = range
        End Sub

        Public WriteOnly Property Size As Object
            Set(v As Object)
                r.Restyle(Sub(s) s.Font.FontSize = CDbl(v))
            End Set
        End Property

        Public WriteOnly Property Color As Object
            Set(v As Object)
                r.Restyle(Sub(s) s.Font.FontColor = Range.ToColor(v))
            End Set
        End Property

        Public WriteOnly Property Name As Object
            Set(v As Object)
                r.Restyle(Sub(s) s.Font.FontName = CStr(v))
            End Set
        End Property

        Public WriteOnly Property Bold As Object
            Set(v As Object)
                r.Restyle(Sub(s) s.Font.Bold = CBool(v))
            End Set
        End Property

        Public WriteOnly Property FontStyle As Object
            Set(v As Object)
                r.Restyle(Sub(s) s.Font.Bold = CStr(v).Contains("Bold"))
                r.Restyle(Sub(s) s.Font.Italic = CStr(v).Contains("Italic"))
            End Set
        End Property
    End Class

    Public Class Interior
        Private ReadOnly r As Range

        Public Sub New(range As Range)
            r = range
        End Sub

        Public WriteOnly Property Color As Object
            Set(v As Object)
                r.Restyle(Sub(s) s.Fill.BackgroundColor = Range.ToColor(v))
            End Set
        End Property
    End Class

    Public Class Validation
        Private ReadOnly r As IXLRange

        Public Sub New(range As IXLRange)
            r = range
        End Sub

        Public Sub Delete()
            r.Clear(XLClearOptions.DataValidation)
        End Sub
    End Class

    Public Class WorksheetFunction
        Public Function CountA(Arg1 As Object) As Double
            Return Evaluate(Arg1, "COUNTA({0})")
        End Function

        Public Function CountIf(Arg1 As Object, Arg2 As Object) As Double
            Return Evaluate(Arg1, "COUNTIF({0},""" & CStr(Arg2).Replace("""", """""") & """)")
        End Function

        Private Shared Function Evaluate(range As Object, formula As String) As Double
            Dim r = DirectCast(range, Range).XLRange
            Return CDbl(r.Worksheet.Evaluate(formula.Replace("{0}", r.RangeAddress.ToStringRelative())))
        End Function
    End Class

End Namespace
