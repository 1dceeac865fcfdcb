' Declares the controls and private state of a DevExpress fluent-design form that implements
' IfrmOptEvalHemoPatient, holding combo boxes, lab-date controls, radio groups, paired radio
' buttons and action buttons as WithEvents fields. The controller, the list of radio text groups
' and the loading flag are kept alongside them as private fields shared across the partial class.
Imports pelnodexControls
Imports DesctopTableTransfer.VbCommon
Imports pelnodexModels
Imports pelnodexVarSetup
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmOptEvalHemoPatient
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Implements IfrmOptEvalHemoPatient

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is a Friend WithEvents field, so any Handles clause in the partial class binds
    ''' to whatever instance the field holds, and assigning a new instance moves those handlers to
    ''' it.
    ''' </summary>
    Friend WithEvents cmbTu_skCode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label5 As Label
    Friend WithEvents YesOrNoControl8 As YesOrNoControl
    Friend WithEvents cmbLu_skCode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label4 As Label
    Friend WithEvents sprAppropriate As LabDatesYnControl
    Friend WithEvents sprHDrug As LabDatesYnControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpDisease0 As GroupBox
    Friend WithEvents btnDIlsu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpCount6 As RadioTextGroupControl
    Friend WithEvents sprVas As LabDatesYnControl2
    Friend WithEvents sprCaP As LabDatesYnControl3
    Friend WithEvents sprLabMonth As LabDatesYnControl4
    Friend WithEvents sprWeight As LabDatesYnControl
    Friend WithEvents StateOpionSelector1 As StateOpionSelector
    Friend WithEvents StateOpionSelector2 As StateOpionSelector
    ''' <summary>
    ''' The option buttons come in pairs suffixed 0 and 1 for each topic, from liver through
    ''' disability.
    ''' </summary>
    Friend WithEvents optLiver0 As RadioButton
    Friend WithEvents optLiver1 As RadioButton
    Friend WithEvents optBrain1 As RadioButton
    Friend WithEvents optBrain0 As RadioButton
    Friend WithEvents optHeart1 As RadioButton
    Friend WithEvents optHeart0 As RadioButton
    Friend WithEvents optStomach1 As RadioButton
    Friend WithEvents optStomach0 As RadioButton
    Friend WithEvents optDiabetic1 As RadioButton
    Friend WithEvents optDiabetic0 As RadioButton
    Friend WithEvents optTumor1 As RadioButton
    Friend WithEvents optTumor0 As RadioButton
    Friend WithEvents optLungs1 As RadioButton
    Friend WithEvents optLungs0 As RadioButton
    Friend WithEvents optDisability1 As RadioButton
    Friend WithEvents optDisability0 As RadioButton
    Friend WithEvents btnSeek As DevExpress.XtraEditors.SimpleButton

    Private _radioTextGroups As List(Of RadioTextGroupControl)
    Private _cont As OptEvalHemoPatientController
    ''' <summary>
    ''' Starts as True when the form instance is constructed, before any other code can change it.
    ''' </summary>
    Private _isLoading As Boolean = True

End Class
