' Holds the wizard form's working fields, builds its controls in the constructor, and on disposal
' releases the designer component container before handing off to the base form's own cleanup.
Partial Class frmSetupWizard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Declaration"
    Private sSolvaDexTerminal As String = String.Empty
    Private sTerminalNo As String = String.Empty
    Private bIsWarningInSaveRecord As Boolean = False
    ''' <summary>
    ''' The string literal becomes a Date through implicit conversion when the form is constructed.
    ''' </summary>
    Private RMSTouchNGOLastSAMMariesDate As Date = "2001-01-01 12:00:00.000"
    Private RMSTouchNGOLastTransactionDate As Date = "2001-01-01 12:00:00.000"
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is still disposed even if releasing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
