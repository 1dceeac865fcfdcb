' Backs the lab result dialog: for the business, chart and year held by the view, it scans each
' month in a date window and sends every matching row to the view through LabResultInsert.
' Dialysis day counts come from one repository call per month. Other labs need that month's ch
' table, and also its la table when WSREC.Setup75 is "Y", plus a query chosen by lab name.
' ResultLoad returns True if any month produced data.
Imports pelnodexModels
Imports pelnodexModCommon

Public Class OptEvalHemoResultController
   Private ReadOnly _view As IfrmOptEvalHemoResult
   Private ReadOnly _mUsrR As pelnodexVarSetup.clsVarSetup.userRecord

   Public Sub New(ByVal view As IfrmOptEvalHemoResult, ByVal mUsrR As pelnodexVarSetup.clsVarSetup.userRecord)
      _view = view
      _mUsrR = mUsrR
      _view.SetController(Me)
   End Sub
   Private Function QueryMaking(ByVal labCode As String, ByVal labName As String,
                                  ByVal Fymd As String, ByVal Lymd As String, ByVal chTbl As String, ByVal laTbl As String) As String
      Dim resultQuery As String
      ' CHESTPA uses a query built from the ch table alone; every other lab also passes the la
      ' table.
      Select Case UCase(labName)
         Case "CHESTPA"
            resultQuery = ChyjRepository.QueryChstpaMaking(_view.Saup, _view.Chart, labCode, Fymd, Lymd, chTbl)
         Case Else
            resultQuery = LaysRepository.QueryMaking(_view.Saup, _view.Chart, labCode, labName, Fymd, Lymd, chTbl, laTbl)
      End Select
      Return resultQuery
   End Function
   Public Function ResultLoad(ByVal labCode As String, ByVal labName As String) As Boolean
      Dim rtBool As Boolean = False

      Dim Symd As String
      Dim Eymd As String
      Select Case Trim(labName)
         ' These four screening labs look back a full year, from 0701 of the previous year to 0630
         ' of the selected one; all other labs cover 0101 to 0630.
         Case "HBSAG", "HBSAB", "HCVAB", "EKG"
            Symd = String.Format("{0}0701", CDbl(_view.Year) - 1)
            Eymd = String.Format("{0}0630", _view.Year)
         Case Else
            Symd = String.Format("{0}0101", _view.Year)
            Eymd = String.Format("{0}0630", _view.Year)
      End Select

      Dim Fymd As Date = modCommon.getDate(Symd)
      Dim Lymd As Date = modCommon.getDate(Eymd)
      ' The queries take the bounds as yyyy-MM-dd, whatever the machine's date format.
      Dim FromYmd As String = Fymd.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)
      Dim ToYmd As String = Lymd.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)

      For Each dt In DateUtils.LoopMonthRange(Fymd, Lymd)
         Dim Ym = dt.ToString("yyyyMM")
         Select Case UCase(labName)
            ' This lab name goes to HemoCountLoad instead of the monthly ch and la tables.
            Case "투석일수"
               If HemoCountLoad(labCode, labName, Ym, FromYmd, ToYmd) Then
                  rtBool = True
               End If
            Case Else
               Dim chTbl As String = "ch" & Ym
               Dim laTbl As String = "la" & Ym
               ' A month without a ch table is skipped; when Setup75 is "Y", a missing la table
               ' also skips the month.
               If modCommon.TableExists(modCommon.WSREC.DBDir, chTbl) Then
                  If UCase(modCommon.WSREC.Setup75) = "Y" Then
                     If Not modCommon.TableExists(modCommon.WSREC.DBDir, laTbl) Then
                        Continue For
                     End If
                  End If

                  If LabResultLoad(labCode, labName, Ym, FromYmd, ToYmd, chTbl, laTbl) Then
                     rtBool = True
                  End If
               End If
         End Select

      Next

      Return rtBool
   End Function

   Private Function LabResultLoad(ByVal labCode As String, ByVal labName As String,
                                    ByVal Ym As String, ByVal Fymd As String, ByVal Lymd As String, ByVal chTbl As String, ByVal laTbl As String) As Boolean
      Dim lrR As New LabResultRecord
      Dim DelResultDate As String = ""
      ' The dates come as yyyy-MM-dd; removing the dashes gives yyyyMMdd.
      Dim FsDate As String = Replace(Fymd, "-", "")
      Dim LsDate As String = Replace(Lymd, "-", "")

      Dim qry = QueryMaking(labCode, labName, FsDate, LsDate, chTbl, laTbl)

      Using dbReader = modCommon.My_Reader(myCon, qry, WSREC.DBDir)
         ' Returning False leaves ResultLoad's flag unchanged for this month.
         If Not dbReader.HasRows Then Return False
         While dbReader.Read
            ' One LabResultRecord is reused: it is cleared before each row is filled and then
            ' passed to the view.
            ModOptEnalHemoDialysis.LrRecordClear(lrR)
            lrR.labCode = labCode
            lrR.labName = labName
            lrR.ysCode = Trim(dbReader("ysCode") & "")
            lrR.Chk = Trim(dbReader("Chk") & "")
            lrR.Ymd = Trim(dbReader("Ymd") & "")
            lrR.Values = Trim(dbReader("Value") & "")
            _view.LabResultInsert(lrR, labName, DelResultDate, True, False)
         End While
      End Using
      Return True
   End Function
   Private Function HemoCountLoad(ByVal labCode As String, ByVal labName As String,
                                    ByVal Ym As String, ByVal Fymd As String, ByVal Lymd As String) As Boolean
      Dim lrR = Jyyjrepository.HemoCountLoad(_view.Saup, _view.Weibgu, _view.Chart, Ym, labCode, labName, Fymd, Lymd)
      ' With no record for the month, nothing is inserted and the month does not count toward
      ' ResultLoad's result.
      If IsNothing(lrR) Then Return False

      ' One row per month, added below the last like the other labs.
      _view.LabResultInsert(lrR, labName, "", True, False)

      Return True
   End Function
End Class
