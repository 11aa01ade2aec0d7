' On form load, copies product activation details, cover subscription data, optional integration
' flags and service provider contacts from SmartLicenseReader.Instance into the form's editors. It
' also shows a product version string. All work happens in this single Load handler, which reads
' the reader object once and then releases its local reference.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraWaitForm
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.XtraSplashScreen
Imports System.Drawing.Imaging
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils


Public Class SmartCoverInfo
    Private Sub SmartCoverInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every value below is read from this one object, so all fields reflect the same license
        ' state.
        Dim license As SmartLicenseReader = SmartLicenseReader.Instance

        txtProductIsActivate.Checked = license.ProductIsActivate
        txtProductRegisteredToCompanyName.EditValue = license.ProductRegisteredToCompanyName
        txtProductRegisteredToCompanyROC.EditValue = license.ProductRegisteredToCompanyROC
        txtProductActivationDate.EditValue = license.ProductActivationDate
        txtProductSerialKey.EditValue = license.ProductSerialKey
        chkProductTwoInOneKey.Checked = license.ProductTwoInOneKey
        txtProductLicenseUserCount.EditValue = license.ProductLicenseUserCount


        txtCoverValidSubscriber.Checked = license.CoverIsSubscribe
        txtCoverSerialKey.EditValue = license.CoverSerialKey
        txtCoverActivateDate.EditValue = license.CoverActivationDate
        txtCoverExpiryDate.EditValue = license.CoverExpiryDate
        txtCoverDaysToExpire.EditValue = license.CoverDaysToExpire
        txtCoverYearVersion.EditValue = license.CoverYearVersion

        ' The version text is built from fixed literals rather than from the license, giving
        ' "Smart TouchPOS 2023.2 Build 0009".
        txtProductVersion.Text = String.Format("{0} {1} Build {2}", "Smart TouchPOS", "2023.2", "0009")

        chkIsCoverPlus.Checked = license.CoverIsCoverPlus

        ' When the product is not activated, both integration boxes are shown checked whatever the
        ' license flags say.
        If (license.ProductIsActivate = True) Then
            txtPOSCCTVIntegration.Checked = license.POS_CCTV_Integration
            txtPOSINCardIntegration.Checked = license.POS_INCard_Integration
        Else
            txtPOSCCTVIntegration.Checked = True
            txtPOSINCardIntegration.Checked = True

        End If
        ' These three checks only ever set True; a False flag leaves each box in whatever state it
        ' already had.
        If (license.POS_MYEG_EIS_Integration = True) Then
            chkMYEGEISIntegration.Checked = True
        End If

        If (license.POS_SOLVADEX = True) Then
            chkPOSSolvadex.Checked = True
        End If

        If (license.POS_WEB_API = True) Then
            chkPOSWebAPI.Checked = True
        End If


        txtServiceProviderName.EditValue = license.ServiceProviderName
        txtServiceProviderContactPerson.EditValue = license.ServiceProviderContactPerson
        txtServiceProviderTelephone.EditValue = license.ServiceProviderTelephone
        txtServiceProviderFax.EditValue = license.ServiceProviderFax
        txtServiceProviderEmail.EditValue = license.ServiceProviderEmail
        txtServiceProviderWebSite.EditValue = license.ServiceProviderWebSite

        txtServiceProviderSmartAccWebSite.EditValue = license.SmartAccWebSite

        ' This clears only the local variable; the object returned by Instance is not affected.
        license = Nothing
    End Sub
End Class
