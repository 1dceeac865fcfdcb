' A WinForms view behind the IOptEvalHemoDialysis interface, driven by an injected
' OptEvalHemoDialysisController. Button clicks forward to controller calls, passing the business
' unit and year codes read from the two combo boxes. Results come back through
' DisplayHemoDialtsisSpread, which fills fixed rows of the evaluation sheet. The text-box
' properties expose raw text for reading and writing through the interface. The load handler fills
' the combos, so Saup and Year only hold values after loading.
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports DevExpress.XtraEditors
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Newtonsoft.Json.Linq
Imports System.Data.SqlClient
Imports FarPoint.Win

Public Class frmOptEvalHemoDialysis
    Implements IOptEvalHemoDialysis

    ''' <summary>
    ''' Stays Nothing until SetController runs, and the button handlers call through it, so
    ''' SetController must be called before any button is clicked.
    ''' </summary>
    Private _cont As OptEvalHemoDialysisController
    Public ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            ' Looks up the sheet by the name "Sheet1" on every access, so renaming that sheet in
            ' the designer makes every Sv caller fail.
            Return sprEvaluation.Sheets("Sheet1")
        End Get
    End Property


    Public Sub SetController(HemoDialysisController As OptEvalHemoDialysisController) _
        Implements IOptEvalHemoDialysis.SetController
        _cont = HemoDialysisController
    End Sub

    ''' <summary>
    ''' Row indexes 0 to 10 are hard-wired, one indicator per row, so the sheet's row order must
    ''' match this sequence. Each row gets its measured value in the "결과값" column and, where one
    ''' exists, its score in the "점수" column.
    ''' </summary>
    Public Sub DisplayHemoDialtsisSpread(hdR As HemoDialysisRecord) _
        Implements IOptEvalHemoDialysis.DisplayHemoDialtsisSpread
        '혈액투석전문의사비율
        CellX(Sv, 0, "결과값").Value = hdR.혈액투석전문의사비율
        CellX(Sv, 0, "점수").Value = hdR.혈액투석전문의사비율점수
        '의사평균투석건수
        CellX(Sv, 1, "결과값").Value = hdR.의사평균투석건수
        CellX(Sv, 1, "점수").Value = hdR.의사평균투석건수점수
        ' 경력간호사비율
        CellX(Sv, 2, "결과값").Value = hdR.경력간호사비율
        CellX(Sv, 2, "점수").Value = hdR.경력간호사비율점수
        ' 간호사평균투석건수
        CellX(Sv, 3, "결과값").Value = hdR.간호사평균투석건수
        CellX(Sv, 3, "점수").Value = hdR.간호사평균투석건수점수
        ' 수질검사 충족여부
        CellX(Sv, 4, "결과값").Value = If(hdR.수질검사충족여부, "충족", "미충족")
        CellX(Sv, 4, "점수").Value = hdR.수질검사충족점수
        '정기검사충족률
        CellX(Sv, 5, "결과값").Value = hdR.정기검사충족률
        CellX(Sv, 5, "점수").Value = hdR.정기검사충족률점수
        '적절도충족률
        CellX(Sv, 6, "결과값").Value = hdR.적절도충족률
        CellX(Sv, 6, "점수").Value = hdR.적절도충족률점수
        '칼슘인충족률
        CellX(Sv, 7, "결과값").Value = hdR.칼슘인충족률
        CellX(Sv, 7, "점수").Value = hdR.칼슘인충족률점수
        '격리투석기충족여부
        CellX(Sv, 8, "결과값").Value = If(hdR.격리투석기충족여부, "충족", "미충족")
        '응급장비보유여부
        CellX(Sv, 9, "결과값").Value = If(hdR.응급장비보유여부, "보유", "미보유")
        '헤모글로빈미만자 비율 , 점수
        CellX(Sv, 10, "결과값").Value = hdR.HB10미만환자비율
        ' Rows 8 and 9 receive only a result label and no score. Row 10 resumes the
        ' value-and-score pairing.
        CellX(Sv, 10, "점수").Value = hdR.HB10미만환자비율점수
    End Sub


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Closing the form only ends this view and calls nothing on the controller.
        Me.Close()
    End Sub


    Private Sub btnStatus_Click(sender As Object, e As EventArgs) Handles btnStatus.Click
        ' Saup and Year are read from the combos at click time, so the controller sees whatever
        ' selection is current then.
        _cont.HemoBaseShow(Saup, Year)
    End Sub

    Private Sub btnPatientQuest_Click(sender As Object, e As EventArgs) Handles btnPatientQuest.Click
        _cont.HemoPatientShow(Saup, Year)
    End Sub

    Private Sub btnSeek_Click(sender As Object, e As EventArgs) Handles btnSeek.Click
        ' No arguments are passed here, unlike the other two buttons.
        _cont.ListLoad()
    End Sub

    Private Sub frmOptEvalHemoDialysis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The Boolean that FirstSetting returns is discarded here, so empty combos do not stop the
        ' form from opening.
        FirstSetting(Saup, Year)
    End Sub


    ''' <summary>
    ''' Fills both combos, then returns True only when each has at least one item. The Boolean is
    ''' boxed as Object, and the saup and year parameters are not read.
    ''' </summary>
    Public Function FirstSetting(saup As String, year As String) As Object Implements IOptEvalHemoDialysis.FirstSetting

        ComboEditItemsAddExtensions.AddItemsOfSaup(cmbSaup, False)
        ModOptEvaluation.YearComboSet(cmbYear)

        If cmbSaup.Properties.Items.Count = 0 Then Return False

        If cmbYear.Properties.Items.Count = 0 Then Return False

        Return True
    End Function

    Public Property Saup As String Implements IOptEvalHemoDialysis.Saup
        Get
            ' Returns the first two characters of the combo text, e.g. "12-xyz" gives "12".
            ' Shorter text comes back whole, and empty text gives "".
            Return Strings.Left(cmbSaup.Text, 2)
        End Get
        Private Set(value As String)
            ' The private setter writes the full value. Reading back through the getter still
            ' yields only the two-character prefix.
            cmbSaup.Text = value
        End Set
    End Property

    Public Property Year As String Implements IOptEvalHemoDialysis.Year
        Get
            ' Returns the first four characters of the combo text, e.g. "12345" gives "1234".
            Return Strings.Left(cmbYear.Text, 4)
        End Get
        Private Set(value As String)
            cmbYear.Text = value
        End Set
    End Property

    ''' <summary>
    ''' These properties pass text-box contents through unchanged as strings. Any numeric parsing or
    ''' validation is left to the caller.
    ''' </summary>
    Public Property DocCount As String Implements IOptEvalHemoDialysis.DocCount
        Get
            Return txtDocCount.Text
        End Get
        Set(Value As String)
            txtDocCount.Text = Value
        End Set
    End Property
    Public Property DocInDay As String Implements IOptEvalHemoDialysis.DocInDay
        Get
            Return txtDocInDay.Text
        End Get
        Set(value As String)
            txtDocInDay.Text = value
        End Set
    End Property

    Public Property DocWorkDay As String Implements IOptEvalHemoDialysis.DocWorkDay
        Get
            Return txtDocWorkDay.Text
        End Get
        Set(value As String)
            txtDocWorkDay.Text = value
        End Set
    End Property

    Public Property OnlyDocCount As String Implements IOptEvalHemoDialysis.OnlyDocCount
        Get
            Return txtOnlyDocCount.Text
        End Get
        Set(value As String)
            txtOnlyDocCount.Text = value
        End Set
    End Property
    Public Property OnlyDocInDay As String Implements IOptEvalHemoDialysis.OnlyDocInDay
        Get
            Return txtOnlyDocInDay.Text
        End Get
        Set(value As String)
            txtOnlyDocInDay.Text = value
        End Set
    End Property

    Public Property NurCount As String Implements IOptEvalHemoDialysis.NurCount
        Get
            Return txtNurCount.Text
        End Get
        Set(value As String)
            txtNurCount.Text = value
        End Set
    End Property

    Public Property NurInDay As String Implements IOptEvalHemoDialysis.NurInDay
        Get
            Return txtNurInDay.Text
        End Get
        Set(value As String)
            txtNurInDay.Text = value
        End Set
    End Property

    Public Property NurWorkDay As String Implements IOptEvalHemoDialysis.NurWorkDay
        Get
            Return txtNurWorkDay.Text
        End Get
        Set(value As String)
            txtNurWorkDay.Text = value
        End Set
    End Property

    Public Property LongNurCount As String Implements IOptEvalHemoDialysis.LongNurCount
        Get
            Return txtLongNurCount.Text
        End Get
        Set(value As String)
            txtLongNurCount.Text = value
        End Set
    End Property

    Public Property NurLongInDay As String Implements IOptEvalHemoDialysis.NurLongInDay
        Get
            Return txtNurLongInDay.Text
        End Get
        Set(value As String)
            txtNurLongInDay.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Same text pass-through as the other count properties.
    ''' </summary>
    Public Property 총투석건수 As String Implements IOptEvalHemoDialysis.총투석건수
        Get
            Return txt총투석건수.Text

        End Get
        Set(value As String)
            txt총투석건수.Text = value
        End Set
    End Property

    Public Property 총투석인원수 As String Implements IOptEvalHemoDialysis.총투석인원수
        Get
            Return txt총투석인원수.Text
        End Get
        Set(value As String)
            txt총투석인원수.Text = value
        End Set
    End Property
End Class
