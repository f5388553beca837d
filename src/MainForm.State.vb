' Holds the form's shared state fields, builds the form through the designer initialisation, and
' releases the designer components when the form is disposed.
Imports System.Text.RegularExpressions

Partial Public Class MainForm

    Inherits Form

    ''' <summary>
    ''' Deklarierung der Variablen
    ''' </summary>
    Public ConfigPath As String = vbNullString

    Private Programlanguage As String = vbNullString

    Private reader0 As Boolean = False

    Private reader1 As Boolean = False

    Private readerUSB As Boolean = False

    Private CurrentText As String = vbNullString

    ''' <summary>
    ''' Bounds are upper indices, so card and caid hold 43 entries each (0 to 42), and device and
    ''' protocol hold 5.
    ''' </summary>
    Private card(42), caid(42), device(4), protocol(4) As String

    Private cardreader(4) As Object

    Private group(10) As Boolean

    Private betatunnel As Boolean = False

    Private LoadActive As String = "lŮ"

    Private mSuccess As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and Finally still runs the base
            ' disposal if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
