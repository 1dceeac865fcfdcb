' A settings panel, used through IMasterSetting, picks a print target in cmbGubun and an
' optIb/optWe option and joins them into a key. prtSetting loads and saves its settings under that
' key. The patient-barcode size is kept separately in BaseListData. Changing the combo or the
' radio buttons reloads the panel once the parent form reports it has loaded.
Imports pelnodexModCommon
Imports pelnodexModels.Models

Public Class UserMS_커스텀출력
	Implements IMasterSetting

	Private Sub AddComboItems()
		csCombo.ItemsAdd(cmbGubun, "O 오성시스템", "O")
		csCombo.ItemsAdd(cmbGubun, "P 환자바코드출력", "P")
        csCombo.SelectedValue(cmbGubun, 0) = "O"

		csCombo.ItemsAdd(cmbBarcodeSize, "60x40", "60x40")
        csCombo.ItemsAdd(cmbBarcodeSize, "50x25", "50x25")
        csCombo.SelectedValue(cmbBarcodeSize, 0) = "60x40"

    End Sub


    ''' <summary>
    ''' The key joins the combo value and the radio digit, so "P" with optWe checked gives "P2", and
    ''' "O" with optIb checked gives "O1".
    ''' </summary>
    Private ReadOnly Property Code As String
        Get
            Return Me.Gubun & Me.Weibgu
        End Get
    End Property

    Private ReadOnly Property Weibgu As String
        Get
            Return If(optWe.Checked, "2", "1")
        End Get
    End Property

    Private ReadOnly Property Gubun As String
        Get
            Return csCombo.SelectedValue(cmbGubun, 0)
        End Get
    End Property

    ''' <summary>
    ''' This is False with no parent form, so events raised while the constructor fills the combos
    ''' do not call Load_Data.
    ''' </summary>
    Private ReadOnly Property LoadChk As Boolean
        Get
            Return If(Me.ParentForm Is Nothing, False, CType(Me.ParentForm, frmMasterSetting).LoadChk)

        End Get
    End Property

    ''' <summary>
    ''' The size panel and the reset button appear only for "P", and lblInfo only for the other
    ''' choices.
    ''' </summary>
    Private Sub VisibleControls()
        Dim IsBarcode = Gubun = "P"
        Me.pnlBarcodeSize.Visible = IsBarcode
        Me.btnSetInit.Visible = IsBarcode
        Me.lblInfo.Visible = IsBarcode = False

    End Sub

    Private Sub cmbGubun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGubun.SelectedIndexChanged
        If LoadChk = False Then Return
        VisibleControls()
        Load_Data()

    End Sub

    Private Sub optIb_CheckedChanged(sender As Object, e As EventArgs) Handles optIb.CheckedChanged, optWe.CheckedChanged
        If LoadChk = False Then Return
		' Switching radio buttons raises CheckedChanged on both of them, so skipping the unchecked
		' sender reloads only once.
		If sender.Checked = False Then Return
        Load_Data()
    End Sub

    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        If System.ComponentModel.LicenseManager.UsageMode = System.ComponentModel.LicenseUsageMode.Designtime Then Return
        AddComboItems()
        VisibleControls()

    End Sub

    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        Dim BarcodeSize = BaseListData.바코드.환자바코드CustomSize
        ' An empty stored size leaves the current selection in place, which is 60x40 after
        ' construction.
        If String.IsNullOrEmpty(BarcodeSize) = False Then
            csCombo.SelectedValue(cmbBarcodeSize, 0) = BarcodeSize
        End If
        prtSetting.LoadData(Code)

    End Sub

    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        ' The barcode size is saved whatever Gubun is selected.
        BaseListData.바코드.환자바코드CustomSize = csCombo.SelectedValue(cmbBarcodeSize, 0)

        prtSetting.Save()
    End Sub

    Private Sub btnSetInit_Click(sender As Object, e As EventArgs) Handles btnSetInit.Click
        prtSetting.SetDefault()
    End Sub
End Class
