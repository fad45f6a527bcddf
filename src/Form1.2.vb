' Holds form-wide arrays and counters, builds the designer controls on construction, and releases
' them on disposal.
Option Explicit On
Option Infer On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Visual Basic bounds are upper indices, so each undo array has 101 slots, 0 to 100.
    ''' </summary>
    Public UndoMemoPosition(100) As Integer
    Public UndoMemoColor(100)
    Public UndoMemoValue(100) As String
    Public SnapPointer(10) As Integer
    Public MemoMemoL(11) As String
    Public LabelMemo(81) As String
    Public TempMemo(9) As String
    Public MemoNum(10, 81) As String
    Public MemoColor(10, 81)
    Public SnapID As Integer = 1
    Public NakedP As Integer = 0
    Public NakedT As Integer = 0
    Public NakedQ As Integer = 0
    Public RevSW As Integer = 0
    Dim Blocks As New List(Of Integer())

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
