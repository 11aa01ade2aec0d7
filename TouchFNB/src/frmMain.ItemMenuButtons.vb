' Fills the main form's fixed grid of 24 item buttons from the in-memory item menu table for one
' menu, category and page. SetItemMenu first blanks every slot, then places each matching row in
' the slot named by its Position column. Each filled slot gets a caption, the row's barcode in its
' Tag, an optional 48 by 48 thumbnail, and an out-of-stock state. ClearItemImage and
' GetItemThumbnail share one rule about image lifetime: the full-size picture is disposed as soon
' as its thumbnail exists, and each button owns its thumbnail until the slot is reset. The reset
' has to run before the fill, or items from the previous page would stay on buttons that the new
' page does not use.
Imports DevExpress.XtraBars
Imports iPay88API
Imports Newtonsoft.Json
Imports Vlc.DotNet.Forms
Imports SmartAccLibrary
Imports SmartIMSConnectionLib
Imports TouchFNB.clsConstant
Imports DevExpress.XtraGrid.Views.Grid
Imports TouchFNB.Boost
Imports System.Drawing.Printing
Imports System.Net.Http
Imports Newtonsoft.Json.Linq
Imports System.ComponentModel
Imports System.Media

Partial Public Class frmMain

    ''' <summary>
    ''' Shows one page of a category's items. Its result is entirely the visible state of btnItem1
    ''' to btnItem24 and pnlOOS1 to pnlOOS24, and nothing is returned. The page number is matched
    ''' exactly against the Page column, so a page with no rows leaves all 24 buttons blank and
    ''' enabled. Callers can move between pages just by calling this again with a new page, because
    ''' every slot is rebuilt from scratch on each call.
    ''' </summary>
    Private Sub SetItemMenu(ByVal sMenu As String, ByVal sCategory As String, ByVal page As Integer)
        Try
            ' Every thumbnail is scaled to exactly this size, whatever the source picture's
            ' proportions are.
            Dim imgWidth As Integer = 48
            Dim imgHeight As Integer = 48

            ' Single quotes are doubled so that DataTable.Select's filter syntax stays valid. For
            ' example, menu Lunch, page 2 and category Chef's Pick produce Menu = 'Lunch' and Page
            ' =2 and Category ='Chef''s Pick'. Page is an Integer, so it needs no quoting. A
            ' syntax error in the filter would throw and go to the outer Catch before any slot is
            ' touched. The returned array can be empty, and the loop below then simply does
            ' nothing.
            Dim row As DataRow() = dtPOSItemMenu.Select("Menu = '" & Replace(sMenu, "'", "''") & "' and Page =" & page.ToString & " and Category ='" & Replace(sCategory, "'", "''") & "'")
            ' Each of the 24 slots is reset the same way: caption and barcode tag are cleared, any
            ' previous thumbnail is released, the out-of-stock overlay is hidden and the button is
            ' enabled again. The reset covers every slot, not only the ones that will be refilled,
            ' so a page with fewer items than the last page leaves its unused buttons empty and
            ' clickable instead of showing stale items. ForeColor is not reset in these lines.
            btnItem1.Text = "" : btnItem1.Tag = ""
            ClearItemImage(btnItem1)
            pnlOOS1.Visible = False : btnItem1.Enabled = True
            btnItem2.Text = "" : btnItem2.Tag = ""
            ClearItemImage(btnItem2)
            pnlOOS2.Visible = False : btnItem2.Enabled = True
            btnItem3.Text = "" : btnItem3.Tag = ""
            ClearItemImage(btnItem3)
            pnlOOS3.Visible = False : btnItem3.Enabled = True
            btnItem4.Text = "" : btnItem4.Tag = ""
            ClearItemImage(btnItem4)
            pnlOOS4.Visible = False : btnItem4.Enabled = True
            btnItem5.Text = "" : btnItem5.Tag = ""
            ClearItemImage(btnItem5)
            pnlOOS5.Visible = False : btnItem5.Enabled = True
            btnItem6.Text = "" : btnItem6.Tag = ""
            ClearItemImage(btnItem6)
            pnlOOS6.Visible = False : btnItem6.Enabled = True
            btnItem7.Text = "" : btnItem7.Tag = ""
            ClearItemImage(btnItem7)
            pnlOOS7.Visible = False : btnItem7.Enabled = True
            btnItem8.Text = "" : btnItem8.Tag = ""
            ClearItemImage(btnItem8)
            pnlOOS8.Visible = False : btnItem8.Enabled = True
            btnItem9.Text = "" : btnItem9.Tag = ""
            ClearItemImage(btnItem9)
            pnlOOS9.Visible = False : btnItem9.Enabled = True
            btnItem10.Text = "" : btnItem10.Tag = ""
            ClearItemImage(btnItem10)
            pnlOOS10.Visible = False : btnItem10.Enabled = True
            btnItem11.Text = "" : btnItem11.Tag = ""
            ClearItemImage(btnItem11)
            pnlOOS11.Visible = False : btnItem11.Enabled = True
            btnItem12.Text = "" : btnItem12.Tag = ""
            ClearItemImage(btnItem12)
            pnlOOS12.Visible = False : btnItem12.Enabled = True
            btnItem13.Text = "" : btnItem13.Tag = ""
            ClearItemImage(btnItem13)
            pnlOOS13.Visible = False : btnItem13.Enabled = True
            btnItem14.Text = "" : btnItem14.Tag = ""
            ClearItemImage(btnItem14)
            pnlOOS14.Visible = False : btnItem14.Enabled = True
            btnItem15.Text = "" : btnItem15.Tag = ""
            ClearItemImage(btnItem15)
            pnlOOS15.Visible = False : btnItem15.Enabled = True
            btnItem16.Text = "" : btnItem16.Tag = ""
            ClearItemImage(btnItem16)
            pnlOOS16.Visible = False : btnItem16.Enabled = True
            btnItem17.Text = "" : btnItem17.Tag = ""
            ClearItemImage(btnItem17)
            pnlOOS17.Visible = False : btnItem17.Enabled = True
            btnItem18.Text = "" : btnItem18.Tag = ""
            ClearItemImage(btnItem18)
            pnlOOS18.Visible = False : btnItem18.Enabled = True
            btnItem19.Text = "" : btnItem19.Tag = ""
            ClearItemImage(btnItem19)
            pnlOOS19.Visible = False : btnItem19.Enabled = True
            btnItem20.Text = "" : btnItem20.Tag = ""
            ClearItemImage(btnItem20)
            pnlOOS20.Visible = False : btnItem20.Enabled = True
            btnItem21.Text = "" : btnItem21.Tag = ""
            ClearItemImage(btnItem21)
            pnlOOS21.Visible = False : btnItem21.Enabled = True
            btnItem22.Text = "" : btnItem22.Tag = ""
            ClearItemImage(btnItem22)
            pnlOOS22.Visible = False : btnItem22.Enabled = True
            btnItem23.Text = "" : btnItem23.Tag = ""
            ClearItemImage(btnItem23)
            pnlOOS23.Visible = False : btnItem23.Enabled = True
            btnItem24.Text = "" : btnItem24.Tag = ""
            ClearItemImage(btnItem24)
            pnlOOS24.Visible = False : btnItem24.Enabled = True

            ' This runs once, after every slot has been blanked and before any slot is filled from
            ' the selected rows.
            ClearButtonColor()

            ' The guard tests the category table's row count, not the item rows selected above. If
            ' dtPOSCatMenu is empty, no button is filled even when matching item rows exist.
            If dtPOSCatMenu.Rows.Count > 0 Then
                Dim sDescription As String
                For Each rowX As DataRow In row
                    ' The caption comes from Description1 only when sIsDescription1 is exactly "Y"
                    ' and that row's Description1 is not blank. In every other case it comes from
                    ' Description. For example, with the flag set to "Y", a row with Description1
                    ' empty and Description Fried Rice shows Fried Rice.
                    If sIsDescription1 = "Y" Then
                        If rowX("Description1").ToString = "" Then
                            sDescription = rowX("Description").ToString
                        Else
                            sDescription = rowX("Description1").ToString
                        End If
                    Else
                        sDescription = rowX("Description").ToString
                    End If

                    ' Position picks the slot. A value outside 1 to 24 matches no Case, and the
                    ' row is silently left off the page. If two rows share a Position, the later
                    ' row in the array overwrites the earlier one's caption and tag. A Position
                    ' that CInt cannot convert, such as DBNull, throws to the outer Catch, so the
                    ' rows after it are not placed.
                    Select Case CInt(rowX("Position"))
                        Case 1
                            btnItem1.Text = sDescription
                            ' The Tag is set to the row's barcode as text, so the button carries
                            ' its item's code. The reset earlier gives an empty Tag to every slot
                            ' that receives no row.
                            btnItem1.Tag = rowX("Barcode").ToString
                            ' The image step has its own empty Catch. A picture that cannot be
                            ' converted or scaled leaves the slot without an image but still fully
                            ' usable, and the out-of-stock check below still runs.
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem1.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            ' When stIsCodeValid returns True for this barcode against
                            ' AcOutOfStock and its BarCode column, the slot shows its overlay
                            ' panel, is disabled so it cannot be pressed, and has its caption
                            ' greyed. Only the check's True result changes the slot, and otherwise
                            ' the enabled state set by the reset remains.
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS1.Visible = True : btnItem1.Enabled = False
                                btnItem1.ForeColor = Color.Silver
                            End If
                        ' Slots 2 through 24 repeat the slot 1 steps exactly, each with its own
                        ' button and matching pnlOOS panel. A change to how a slot is filled has
                        ' to be made in all 24 cases to keep the grid consistent.
                        Case 2
                            btnItem2.Text = sDescription
                            btnItem2.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem2.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            ' Each slot's out-of-stock test uses its own row's barcode, so one
                            ' item being unavailable never disables its neighbours.
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS2.Visible = True : btnItem2.Enabled = False
                                btnItem2.ForeColor = Color.Silver
                            End If
                        Case 3
                            btnItem3.Text = sDescription
                            btnItem3.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem3.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS3.Visible = True : btnItem3.Enabled = False
                                btnItem3.ForeColor = Color.Silver
                            End If
                        Case 4
                            btnItem4.Text = sDescription
                            btnItem4.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem4.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS4.Visible = True : btnItem4.Enabled = False
                                btnItem4.ForeColor = Color.Silver
                            End If
                        Case 5
                            btnItem5.Text = sDescription
                            btnItem5.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem5.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS5.Visible = True : btnItem5.Enabled = False
                                btnItem5.ForeColor = Color.Silver
                            End If
                        Case 6
                            btnItem6.Text = sDescription
                            btnItem6.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem6.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS6.Visible = True : btnItem6.Enabled = False
                                btnItem6.ForeColor = Color.Silver
                            End If
                        Case 7
                            btnItem7.Text = sDescription
                            btnItem7.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem7.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS7.Visible = True : btnItem7.Enabled = False
                                btnItem7.ForeColor = Color.Silver
                            End If
                        Case 8
                            btnItem8.Text = sDescription
                            btnItem8.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem8.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS8.Visible = True : btnItem8.Enabled = False
                                btnItem8.ForeColor = Color.Silver
                            End If
                        ' Slot 9 follows the same pattern: caption, barcode tag, optional
                        ' thumbnail, and then the out-of-stock state.
                        Case 9
                            btnItem9.Text = sDescription
                            btnItem9.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem9.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS9.Visible = True : btnItem9.Enabled = False
                                btnItem9.ForeColor = Color.Silver
                            End If
                        Case 10
                            btnItem10.Text = sDescription
                            btnItem10.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem10.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS10.Visible = True : btnItem10.Enabled = False
                                btnItem10.ForeColor = Color.Silver
                            End If
                        Case 11
                            btnItem11.Text = sDescription
                            btnItem11.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem11.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS11.Visible = True : btnItem11.Enabled = False
                                btnItem11.ForeColor = Color.Silver
                            End If
                        Case 12
                            btnItem12.Text = sDescription
                            btnItem12.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem12.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS12.Visible = True : btnItem12.Enabled = False
                                btnItem12.ForeColor = Color.Silver
                            End If
                        Case 13
                            btnItem13.Text = sDescription
                            btnItem13.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem13.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS13.Visible = True : btnItem13.Enabled = False
                                btnItem13.ForeColor = Color.Silver
                            End If
                        Case 14
                            btnItem14.Text = sDescription
                            btnItem14.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem14.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS14.Visible = True : btnItem14.Enabled = False
                                btnItem14.ForeColor = Color.Silver
                            End If
                        Case 15
                            btnItem15.Text = sDescription
                            btnItem15.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem15.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS15.Visible = True : btnItem15.Enabled = False
                                btnItem15.ForeColor = Color.Silver
                            End If
                        Case 16
                            btnItem16.Text = sDescription
                            btnItem16.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem16.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            ' Marking an item out of stock only changes this call's display. The
                            ' next call's reset re-enables the button, and the state is decided
                            ' again from stIsCodeValid.
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS16.Visible = True : btnItem16.Enabled = False
                                btnItem16.ForeColor = Color.Silver
                            End If
                        Case 17
                            btnItem17.Text = sDescription
                            btnItem17.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem17.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS17.Visible = True : btnItem17.Enabled = False
                                btnItem17.ForeColor = Color.Silver
                            End If
                        Case 18
                            btnItem18.Text = sDescription
                            btnItem18.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem18.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS18.Visible = True : btnItem18.Enabled = False
                                btnItem18.ForeColor = Color.Silver
                            End If
                        Case 19
                            btnItem19.Text = sDescription
                            btnItem19.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem19.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS19.Visible = True : btnItem19.Enabled = False
                                btnItem19.ForeColor = Color.Silver
                            End If
                        Case 20
                            btnItem20.Text = sDescription
                            btnItem20.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem20.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS20.Visible = True : btnItem20.Enabled = False
                                btnItem20.ForeColor = Color.Silver
                            End If
                        Case 21
                            btnItem21.Text = sDescription
                            btnItem21.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem21.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS21.Visible = True : btnItem21.Enabled = False
                                btnItem21.ForeColor = Color.Silver
                            End If
                        Case 22
                            btnItem22.Text = sDescription
                            btnItem22.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem22.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS22.Visible = True : btnItem22.Enabled = False
                                btnItem22.ForeColor = Color.Silver
                            End If
                        Case 23
                            btnItem23.Text = sDescription
                            btnItem23.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    btnItem23.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS23.Visible = True : btnItem23.Enabled = False
                                btnItem23.ForeColor = Color.Silver
                            End If
                        ' Slot 24 is the last slot in the grid. A row whose Position is greater
                        ' than 24 has no button and is never displayed.
                        Case 24
                            btnItem24.Text = sDescription
                            btnItem24.Tag = rowX("Barcode").ToString
                            Try
                                If rowX("ImageDisplay").ToString <> "" Then
                                    ' As with every slot, the thumbnail assigned here is a
                                    ' separate image owned by the button and is disposed by
                                    ' ClearItemImage on the next reset.
                                    btnItem24.Image = GetItemThumbnail(rowX, imgWidth, imgHeight)
                                End If
                            Catch : End Try
                            ' The last slot applies the same out-of-stock rule as all the others.
                            If stIsCodeValid("AcOutOfStock", "BarCode", rowX.Item("Barcode")) = True Then
                                pnlOOS24.Visible = True : btnItem24.Enabled = False
                                btnItem24.ForeColor = Color.Silver
                            End If
                    End Select
                Next
            End If
        Catch ex As Exception
            ' Any failure outside the per-image Try, such as a filter syntax error or an
            ' unconvertible Position, ends the fill and is reported under code 50016 with the
            ' exception's message. Slots already filled before the failure keep their new
            ' contents, and the rest stay blank.
            CatchError(50016, "Error Setting Item Menu", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets a button's picture and frees it. The button's reference is read first, then cleared,
    ''' and only then is the old image disposed, so the control never holds an image that has
    ''' already been disposed. Empty slots have no image, and the null check makes the call harmless
    ''' for them.
    ''' </summary>
    Private Sub ClearItemImage(ByVal btn As DevExpress.XtraEditors.SimpleButton)
        ' The button's thumbnail is its own copy, so it is released when the slot is reset.
        Dim oldImage As Image = btn.Image
        ' The button is detached from its image before disposal so that a repaint in between
        ' cannot draw a disposed image.
        btn.Image = Nothing
        ' Only images that actually exist are disposed. On the very first fill every button still
        ' has Nothing here.
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    ''' <summary>
    ''' Builds a slot thumbnail from a row. ConvertImage produces the full picture from the
    ''' ImageDisplay column, and the Using block disposes that picture as soon as the thumbnail has
    ''' been made. The thumbnail is a new image that the caller assigns to a button, and
    ''' ClearItemImage disposes it later. If ConvertImage returns Nothing, the call below throws and
    ''' the caller's empty Catch leaves the slot without a picture.
    ''' </summary>
    Private Function GetItemThumbnail(ByVal rowX As DataRow, ByVal imgWidth As Integer, ByVal imgHeight As Integer) As Image
        ' The full-size picture is only needed to build the thumbnail, so it is released here.
        Using fullImage As Image = ConvertImage(rowX, "ImageDisplay")
            ' GetThumbnailImage returns a separate image of exactly the requested size, so
            ' disposing the source afterwards does not affect it. Proportions are not kept: a 200
            ' by 100 picture becomes 48 by 48, stretched vertically. The callback argument is
            ' passed as Nothing, and the last argument as Nothing for IntPtr gives IntPtr.Zero.
            Return fullImage.GetThumbnailImage(imgWidth, imgHeight, Nothing, Nothing)
        End Using
    End Function

End Class
