' Renders tool strips in the professional style but without their border line.
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Web
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json.Linq
Imports System.Drawing.Printing
Imports Newtonsoft.Json.Schema
Imports System.Web.Security.AntiXss
Imports System.Windows.Forms

Public Class ToolStripOverride
    Inherits ToolStripProfessionalRenderer
    ''' <summary>
    ''' Not calling the base method is what suppresses the border; all other painting is inherited
    ''' unchanged.
    ''' </summary>
    Protected Overrides Sub OnRenderToolStripBorder(e As ToolStripRenderEventArgs)
        ' Do Nothing
    End Sub
End Class
