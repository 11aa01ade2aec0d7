Imports System.Data.SqlClient
Imports System.Printing
Imports System.Drawing.Printing

Partial Public Class frmCardFile
    Inherits frmBase

    ''' <summary>
    ''' List of the allowed special char on the focus text box 
    ''' </summary>
    Private ListCharAllowed As New List(Of String) From {"+", "-", "*", ",", "."}

    ''' <summary>
    ''' List of the not allowed special char on the focus text box 
    ''' </summary>
    Private ListCharNotAllowed As New List(Of String) From {"'", Chr(34), "`"}

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not when called from the
            ' finalizer.
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            ' Runs in Finally so the base form still releases its resources even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
