' Loads the point-of-sale lookup tables into the form's DataTables and uses the category table to
' label nine category buttons. LoadData fills category menus, item menus, the cashier's module
' access, system modules, modifiers and modifier items, one query at a time. SetCategoryMenu reads
' only dtPOSCatMenu, so LoadData must have run first or every button stays blank.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Partial Public Class frmMain
    Inherits Form


    Private Sub LoadData()
        Try
            Dim sSQL As String
            ' The inner join drops any menu entry whose Category has no matching category row. The
            ' Description alias is the column SetCategoryMenu shows as button text.
            sSQL = "Select a.*,b.AcPosMenuCategoryDesc as Description From AcPosCatMenu a, AcPosMenuCategory b where a.Category = b.AcPosMenuCategoryId"
            Dim DataAdp As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            DataAdp.Fill(dtPOSCatMenu)
            DataAdp.Dispose()

            ' The left join keeps items that have no image, leaving ImageDisplay null. The join on
            ' Barcode drops menu items whose barcode is not in AcStkall.
            sSQL = "Select a.*, b.Description,b.Description1,b.PicturePath,c.ImageDisplay From AcPosItemMenu a, AcStkall b left outer join AcStockPosImage c on c.StockBarcode = b.barcode where a.Barcode = b.BarCode"
            DataAdp = New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            DataAdp.Fill(dtPOSItemMenu)
            DataAdp.Dispose()

            sSQL = "Select TranID from SysModuleUser where UserCode = " & FuncLib.stQuotedStr(frmLogin.sCashier)
            DataAdp = New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            DataAdp.Fill(dtUserAccess)
            DataAdp.Dispose()

            sSQL = "Select * from SysModule"
            DataAdp = New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            DataAdp.Fill(dtSysModule)
            DataAdp.Dispose()

            ' With the flag set to "Y", a modifier linked to a barcode shows the stock item's
            ' Description1, or its Description when Description1 is empty. A modifier with no
            ' barcode keeps its own Modifier text.
            If DefaultSetting.sIsDescription1 = "Y" Then
                sSQL = "Select a.ModifierGroup, Case When IsNull(a.Barcode,'') ='' Then a.Modifier Else (Select (Case When IsNull(Description1,'')='' Then Description Else Description1 End) From AcStkAll Where Barcode = a.Barcode) End As Modifier, a.Barcode From AcModifier a"
            Else
                sSQL = "Select ModifierGroup,Modifier,Barcode from AcModifier order by ModifierGroup,Modifier"
            End If
            DataAdp = New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            DataAdp.Fill(dtModifier)
            DataAdp.Dispose()

            sSQL = "Select ModifierGroup,Barcode from AcModifierItem order by ModifierGroup"
            DataAdp = New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            DataAdp.Fill(dtModifierItem)
            DataAdp.Dispose()

        Catch ex As Exception
            ' A failing query skips every load after it, but tables filled before the failure keep
            ' their rows.
            CatchError(50014, "Error Loading Data", ex.Message)
        End Try
    End Sub

    Public Sub SetCategoryMenu(ByVal sMenu As String, ByVal page As Integer)
        Try
            Dim drFiltered() As DataRow
            ' Single quotes are doubled so the filter expression stays valid. For example, a menu
            ' named Chef's becomes 'Chef''s'.
            drFiltered = dtPOSCatMenu.Select("Menu = '" & Replace(sMenu, "'", "''") & "' and Page =" & page.ToString)

            ' All nine buttons are cleared first. Without this, a position with no row on the new
            ' page would keep the text and tag from the previous page.
            btnCat1.Text = ""
            btnCat1.Tag = ""

            btnCat2.Text = ""
            btnCat2.Tag = ""

            btnCat3.Text = ""
            btnCat3.Tag = ""

            btnCat4.Text = ""
            btnCat4.Tag = ""

            btnCat5.Text = ""
            btnCat5.Tag = ""

            btnCat6.Text = ""
            btnCat6.Tag = ""

            btnCat7.Text = ""
            btnCat7.Tag = ""

            btnCat8.Text = ""
            btnCat8.Tag = ""

            btnCat9.Text = ""
            btnCat9.Tag = ""

            ' This checks the whole table, not the filtered rows. If nothing matches, the loop
            ' does not run and the buttons stay blank.
            If dtPOSCatMenu.Rows.Count > 0 Then
                For Each dr As DataRow In drFiltered
                    ' A Position outside 1 to 9 is ignored. If two rows share a position, the
                    ' later row overwrites the earlier one. A null Position makes CInt throw,
                    ' which goes to the Catch block.
                    Select Case CInt(dr("Position"))
                        Case 1
                            btnCat1.Text = dr("Description").ToString
                            btnCat1.Tag = dr("Category").ToString

                        Case 2
                            btnCat2.Text = dr("Description").ToString
                            btnCat2.Tag = dr("Category").ToString

                        Case 3
                            btnCat3.Text = dr("Description").ToString
                            btnCat3.Tag = dr("Category").ToString

                        Case 4
                            btnCat4.Text = dr("Description").ToString
                            btnCat4.Tag = dr("Category").ToString

                        Case 5
                            btnCat5.Text = dr("Description").ToString
                            btnCat5.Tag = dr("Category").ToString

                        Case 6
                            btnCat6.Text = dr("Description").ToString
                            btnCat6.Tag = dr("Category").ToString

                        Case 7
                            btnCat7.Text = dr("Description").ToString
                            btnCat7.Tag = dr("Category").ToString

                        Case 8
                            btnCat8.Text = dr("Description").ToString
                            btnCat8.Tag = dr("Category").ToString

                        Case 9
                            btnCat9.Text = dr("Description").ToString
                            btnCat9.Tag = dr("Category").ToString
                    End Select
                Next
            End If
        Catch ex As Exception
            ' Buttons set before the error keep their values, and the rest stay blank.
            CatchError(50015, "Error Setting Category Menu", ex.Message)
        End Try
    End Sub

End Class
