' Stand-in for Excel (Microsoft.Office.Interop.Excel), a host program that is not rebuilt here.
' It keeps the cell values in memory with the members that frmRad calls; when Application.Visible
' is set True it writes the sheet of each workbook as tab-separated text to a file in the temp
' folder and prints that file's path.
Option Strict On
Option Explicit On

Imports System.Collections.Generic
Imports System.IO
Imports System.Text

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlHAlign
        xlHAlignCenter = -4108
        xlHAlignLeft = -4131
        xlHAlignRight = -4152
    End Enum

    Public Class Application
        Private ReadOnly mWorkbooks As New Workbooks()
        Private mVisible As Boolean

        Public ReadOnly Property Workbooks() As Workbooks
            Get
                Return mWorkbooks
            End Get
        End Property

        Public Property Visible() As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                If value Then
                    For Each book As Workbook In mWorkbooks
                        Console.WriteLine("Workbook written to " & book.Save())
                    Next
                End If
            End Set
        End Property

        Public Sub Quit()
            ' Excel's Quit ends the application; here it only empties the workbook list and writes
            ' no file.
            mWorkbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Implements IEnumerable
        Private ReadOnly mBooks As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim book As New Workbook(Me)
            mBooks.Add(book)
            Return book
        End Function

        Friend Sub Remove(ByVal book As Workbook)
            mBooks.Remove(book)
        End Sub

        Public Sub Close()
            mBooks.Clear()
        End Sub

        ''' <summary>
        ''' Enumerates a copy, so a workbook closed inside the loop does not end it.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mBooks.ToArray().GetEnumerator()
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly mOwner As Workbooks
        Private ReadOnly mSheets As New List(Of Worksheet)
        Private mPath As String

        Friend Sub New(ByVal owner As Workbooks)
            mOwner = owner
            mSheets.Add(New Worksheet())
        End Sub

        Public ReadOnly Property ActiveSheet() As Object
            Get
                Return mSheets(0)
            End Get
        End Property

        Public ReadOnly Property Worksheets() As IEnumerable
            Get
                Return mSheets.ToArray()
            End Get
        End Property

        Public Sub Close(Optional ByVal saveChanges As Object = Nothing)
            ' The saveChanges argument is ignored here; in Excel, passing True saves the workbook
            ' before closing it.
            mOwner.Remove(Me)
        End Sub

        ''' <summary>
        ''' Writes the active sheet to a tab-separated file and returns its path.
        ''' </summary>
        Friend Function Save() As String
            If mPath Is Nothing Then mPath = Path.Combine(Path.GetTempPath(), "Workbook-" & Guid.NewGuid().ToString("N") & ".tsv")
            File.WriteAllText(mPath, mSheets(0).ToText())
            Return mPath
        End Function
    End Class

    Public Class Worksheet
        Private ReadOnly mCells As New Dictionary(Of Long, Range)

        Public ReadOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Range
            Get
                Dim key As Long = CLng(row) * 100000 + column
                Dim cell As Range = Nothing
                If Not mCells.TryGetValue(key, cell) Then
                    If row < 1 OrElse column < 1 Then Throw New ArgumentException("Cells are numbered from 1.")
                    cell = New Range()
                    mCells(key) = cell
                End If
                Return cell
            End Get
        End Property

        Public ReadOnly Property Rows(ByVal row As Integer) As Range
            Get
                If row < 1 Then Throw New ArgumentException("Rows are numbered from 1.")
                ' Each call returns a new, detached Range, so formatting set through Rows is
                ' dropped, unlike Excel, which applies it to the whole row.
                Return New Range()
            End Get
        End Property

        Public ReadOnly Property Columns(ByVal letter As String) As Range
            Get
                ' The column letter is ignored and a detached Range returned, so a ColumnWidth set
                ' here is lost, unlike Excel.
                Return New Range()
            End Get
        End Property

        Friend Function ToText() As String
            Dim lastRow As Integer = 0, lastColumn As Integer = 0
            For Each key As Long In mCells.Keys
                If mCells(key).Value IsNot Nothing Then
                    lastRow = Math.Max(lastRow, CInt(key \ 100000))
                    lastColumn = Math.Max(lastColumn, CInt(key Mod 100000))
                End If
            Next
            Dim text As New StringBuilder()
            For row As Integer = 1 To lastRow
                Dim values(lastColumn - 1) As String
                For column As Integer = 1 To lastColumn
                    Dim cell As Range = Nothing
                    If mCells.TryGetValue(CLng(row) * 100000 + column, cell) AndAlso cell.Value IsNot Nothing Then values(column - 1) = cell.Value.ToString()
                Next
                text.AppendLine(String.Join(vbTab, values))
            Next
            Return text.ToString()
        End Function
    End Class

    Public Class Range
        Private ReadOnly mFont As New Font()

        Public Property Value() As Object
        Public Property HorizontalAlignment() As Object
        Public Property ColumnWidth() As Object

        Public ReadOnly Property Font() As Font
            Get
                Return mFont
            End Get
        End Property

        Public Function [Select]() As Object
            ' Nothing is selected here; in Excel, Select makes the range the selection.
            Return True
        End Function
    End Class

    Public Class Font
        Public Property Bold() As Object
        Public Property Name() As Object
    End Class

End Namespace
