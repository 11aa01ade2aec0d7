' Declares the designer-managed controls of the card-file form, a frmBase subclass; each is
' declared WithEvents so that Handles clauses can bind to its events.
Imports TouchFNB.TouchFNBClass
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports TouchFNB.TouchFNBClass.FNBSalesInvoice
Imports DevExpress.XtraGrid.Columns
Imports TouchFNB.FNBReport
Imports DevExpress.XtraPrinting

Imports System.Collections.Generic
Imports System.Drawing
Imports System.Runtime.InteropServices

Imports DPUruNet

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCardFile
    Inherits TouchFNB.frmBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rb0 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Though prefixed txt, this is a DevExpress RadioGroup, so its value is the selected item
    ''' rather than typed text.
    ''' </summary>
    Friend WithEvents txtMarital As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents pnlOtherInfo As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' Despite the btn prefix, this is a LabelControl, not a button.
    ''' </summary>
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl


#Region "Declaration"

#End Region

End Class
