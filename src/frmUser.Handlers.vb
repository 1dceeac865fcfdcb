Imports System.Security.Cryptography.X509Certificates
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports pelnodexModCommon

Partial Public Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' A rights check box of sprUserAuth changed: 전체 sets the five single rights, the five set 전체
    ''' when all are ticked, and the row of the same program on the other sheet follows (userSave
    ''' reads sheet 0 only).
    ''' </summary>
    Private Sub CheckEvent(ByVal row As Integer, ByVal column As Integer)
        If isLoading Then Exit Sub

        Dim nSheet As Integer = sprUserAuth.ActiveSheetIndex
        With sprUserAuth.Sheets(nSheet)
            Dim allCol As Integer = .Columns("전체").Index
            Dim lastCol As Integer = .Columns("인쇄").Index
            If column < allCol Or column > lastCol Then Exit Sub
            If TypeOf .Cells(row, column).CellType Is TextCellType Then Exit Sub

            If column = allCol Then
                For c As Integer = allCol + 1 To lastCol
                    .Cells(row, c).Value = (.Cells(row, allCol).Value = True)
                Next
            Else
                Dim all As Boolean = True
                For c As Integer = allCol + 1 To lastCol
                    If Not .Cells(row, c).Value = True Then all = False
                Next
                .Cells(row, allCol).Value = all
            End If

            ' 프로그램별(sheet 0: name col 0) and 분류별(sheet 1: name col 2) hold the same programs.
            Dim other As Integer = 1 - nSheet
            Dim oRow As Integer = spreadRowSeek(0, .Cells(row, If(nSheet = 0, 0, 2)).Text, other)
            If oRow < 0 Then Exit Sub
            Dim otherAllCol As Integer = sprUserAuth.Sheets(other).Columns("전체").Index
            For c As Integer = 0 To lastCol - allCol
                sprUserAuth.Sheets(other).Cells(oRow, otherAllCol + c).Value = (.Cells(row, allCol + c).Value = True)
            Next
        End With
    End Sub

    ''' <summary>A search hit in the department list: open its department group and select the row.</summary>
    Private Sub Spread_SelectedCellHandler(ByVal spread As FpSpread, ByVal row As Integer, ByVal column As Integer)
        modBojo.ShowCellSelectedText(spread, row, column, 0)
    End Sub

    ''' <summary>기타 ▸ 처리자등록: the employee (처리자) register, starting from the selected user.</summary>
    Private Sub employeeAdd()
        Dim frmEmp As New frmEmployee

        frmEmp.firstSetting(UserID, UserName)
        frmEmp.ShowDialog()
    End Sub

    ''' <summary>
    ''' 인증서 가져오기: the operator picks the user's signing certificate file; its serial number goes to
    ''' 인증서 ID and its subject DN to 인증서 DN, which cmdSave stores.
    ''' </summary>
    Private Sub cmdCert_Click(sender As Object, e As EventArgs) Handles cmdCert.Click
        Using dlg As New OpenFileDialog()
            dlg.Title = "인증서 가져오기"
            dlg.Filter = "인증서 (*.der, *.cer, *.crt, *.pem)|*.der;*.cer;*.crt;*.pem|모든 파일 (*.*)|*.*"
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub

            Try
                Dim cert As New X509Certificate2(dlg.FileName)
                txtCertId.Text = cert.SerialNumber
                txtCertDN.Text = cert.Subject
            Catch ex As Exception
                modCommon.Msg("인증서를 읽을 수 없습니다." & vbCrLf & ex.Message, MessageBoxButtons.OK, 1, "")
            End Try
        End Using
    End Sub

End Class
