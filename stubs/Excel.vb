' Stand-in for Excel, which cannot be had here: the members that Module1.SendToExcel calls. The
' Application class is found by CreateObject("Excel.Application") through its ProgId. A sheet prints
' each write to standard output, so that an export can be seen.
Imports System.Runtime.InteropServices

Namespace Global.Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks
    End Class

    Public Class Workbooks
        Public Function Add() As Workbook
            Return New Workbook
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property ActiveSheet As New Worksheet
    End Class

    Public Class Worksheet
        Friend ReadOnly Merged As New List(Of String)

        Public Function Range(ByVal first As String, ByVal last As String) As Range
            Return New Range(Me, first, last)
        End Function

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, "A1", "XFD1048576")
            End Get
        End Property

        ''' <summary>The A1 name of a cell, from its row and column numbers.</summary>
        Friend Shared Function Address(ByVal row As Integer, ByVal column As Integer) As String
            Dim letters As String = ""
            Do While column > 0
                letters = Chr(Asc("A") + (column - 1) Mod 26) & letters
                column = (column - 1) \ 26
            Loop
            Return letters & row
        End Function

        Friend Sub Write(ByVal row As Integer, ByVal column As Integer, ByVal value As Object)
            Console.WriteLine("Excel {0} = {1}", Address(row, column), value)
        End Sub
    End Class

    Public Class Range
        Friend ReadOnly Sheet As Worksheet
        Private ReadOnly Row1, Column1, Row2, Column2 As Integer

        Friend Sub New(ByVal sheet As Worksheet, ByVal first As String, ByVal last As String)
            Me.Sheet = sheet
            Parse(first, Row1, Column1)
            Parse(last, Row2, Column2)
        End Sub

        Private Shared Sub Parse(ByVal name As String, ByRef row As Integer, ByRef column As Integer)
            Dim i As Integer = 0
            Do While Char.IsLetter(name(i))
                column = column * 26 + Asc(Char.ToUpper(name(i))) - Asc("A") + 1
                i += 1
            Loop
            row = CInt(name.Substring(i))
        End Sub

        Friend ReadOnly Property Name As String
            Get
                Return Worksheet.Address(Row1, Column1) & ":" & Worksheet.Address(Row2, Column2)
            End Get
        End Property

        Public Sub Merge()
            Sheet.Merged.Add(Name)
            Console.WriteLine("Excel merge {0}", Name)
        End Sub

        ''' <summary>A merged range holds its value in its top-left cell; any other range in every cell.</summary>
        Public WriteOnly Property Value As Object
            Set(ByVal value As Object)
                If Sheet.Merged.Contains(Name) Then
                    Sheet.Write(Row1, Column1, value)
                    Return
                End If
                For row As Integer = Row1 To Row2
                    For column As Integer = Column1 To Column2
                        Sheet.Write(row, column, value)
                    Next
                Next
            End Set
        End Property

        Public ReadOnly Property Font As New Font(Me)

        ''' <summary>The cell at a row and column counted from this range's top-left cell.</summary>
        Default Public WriteOnly Property Item(ByVal row As Object, ByVal column As Object) As Object
            Set(ByVal value As Object)
                Sheet.Write(Row1 + row - 1, Column1 + column - 1, value)
            End Set
        End Property
    End Class

    Public Class Font
        Private ReadOnly Owner As Range

        Friend Sub New(ByVal owner As Range)
            Me.Owner = owner
        End Sub

        Public WriteOnly Property Bold As Boolean
            Set(ByVal value As Boolean)
                Console.WriteLine("Excel bold {0} = {1}", Owner.Name, value)
            End Set
        End Property
    End Class

End Namespace
