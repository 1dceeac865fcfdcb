Partial Class frmNhicList
    Inherits DevComponents.DotNetBar.OfficeForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType18 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType19 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType20 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType22 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType23 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType24 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType25 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType26 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType27 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType28 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType29 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNhicList))
        Me.sprNhicList_Sheet3.Columns.Get(0).CellType = TextCellType1
        Me.sprNhicList_Sheet3.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(0).Label = "요양기관기호"
        Me.sprNhicList_Sheet3.Columns.Get(0).Tag = "요양기관기호"
        Me.sprNhicList_Sheet3.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(0).Width = 90.0!
        Me.sprNhicList_Sheet3.Columns.Get(1).CellType = TextCellType2
        Me.sprNhicList_Sheet3.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(1).Label = "종별"
        Me.sprNhicList_Sheet3.Columns.Get(1).Tag = "종별"
        Me.sprNhicList_Sheet3.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(1).Width = 36.0!
        Me.sprNhicList_Sheet3.Columns.Get(2).CellType = TextCellType3
        Me.sprNhicList_Sheet3.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(2).Label = "서식"
        Me.sprNhicList_Sheet3.Columns.Get(2).Tag = "서식"
        Me.sprNhicList_Sheet3.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(2).Width = 41.0!
        Me.sprNhicList_Sheet3.Columns.Get(3).CellType = TextCellType4
        Me.sprNhicList_Sheet3.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet3.Columns.Get(3).Label = "환자성명"
        Me.sprNhicList_Sheet3.Columns.Get(3).Tag = "환자성명"
        Me.sprNhicList_Sheet3.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(4).CellType = TextCellType5
        Me.sprNhicList_Sheet3.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(4).Label = "주민번호"
        Me.sprNhicList_Sheet3.Columns.Get(4).Tag = "주민번호"
        Me.sprNhicList_Sheet3.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(4).Width = 103.0!
        Me.sprNhicList_Sheet3.Columns.Get(5).CellType = TextCellType6
        Me.sprNhicList_Sheet3.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(5).Label = "입원/내원일자"
        Me.sprNhicList_Sheet3.Columns.Get(5).Tag = "입원/내원일자"
        Me.sprNhicList_Sheet3.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(5).Width = 78.0!
        Me.sprNhicList_Sheet3.Columns.Get(6).CellType = TextCellType7
        Me.sprNhicList_Sheet3.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(6).Label = "퇴원일자"
        Me.sprNhicList_Sheet3.Columns.Get(6).Tag = "퇴원일자"
        Me.sprNhicList_Sheet3.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(6).Width = 78.0!
        Me.sprNhicList_Sheet3.Columns.Get(7).CellType = TextCellType8
        Me.sprNhicList_Sheet3.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(7).Label = "야간(공휴일)진료"
        Me.sprNhicList_Sheet3.Columns.Get(7).Tag = "야간(공휴일)진료"
        Me.sprNhicList_Sheet3.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(7).Width = 64.0!
        Me.sprNhicList_Sheet3.Columns.Get(8).CellType = TextCellType9
        Me.sprNhicList_Sheet3.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(8).Label = "환자구분"
        Me.sprNhicList_Sheet3.Columns.Get(8).Tag = "환자구분"
        Me.sprNhicList_Sheet3.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(8).Width = 32.0!
        Me.sprNhicList_Sheet3.Columns.Get(9).CellType = TextCellType10
        Me.sprNhicList_Sheet3.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet3.Columns.Get(9).Label = "질병군(DRG)번호"
        Me.sprNhicList_Sheet3.Columns.Get(9).Tag = "질병군(DRG)번호"
        Me.sprNhicList_Sheet3.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(9).Width = 66.0!
        Me.sprNhicList_Sheet3.Columns.Get(10).CellType = TextCellType11
        Me.sprNhicList_Sheet3.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(10).Label = "진료과목"
        Me.sprNhicList_Sheet3.Columns.Get(10).Tag = "진료과목"
        Me.sprNhicList_Sheet3.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(10).Width = 54.0!
        Me.sprNhicList_Sheet3.Columns.Get(11).CellType = TextCellType12
        Me.sprNhicList_Sheet3.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet3.Columns.Get(11).Label = "주상병명"
        Me.sprNhicList_Sheet3.Columns.Get(11).Tag = "주상병명"
        Me.sprNhicList_Sheet3.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(11).Width = 57.0!
        Me.sprNhicList_Sheet3.Columns.Get(12).CellType = TextCellType13
        Me.sprNhicList_Sheet3.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet3.Columns.Get(12).Label = "부상병명"
        Me.sprNhicList_Sheet3.Columns.Get(12).Tag = "부상병명"
        Me.sprNhicList_Sheet3.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(12).Width = 57.0!
        Me.sprNhicList_Sheet3.Columns.Get(13).CellType = TextCellType14
        Me.sprNhicList_Sheet3.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet3.Columns.Get(13).Label = "주수술코드"
        Me.sprNhicList_Sheet3.Columns.Get(13).Tag = "주수술코드"
        Me.sprNhicList_Sheet3.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(13).Width = 70.0!
        Me.sprNhicList_Sheet3.Columns.Get(14).CellType = TextCellType15
        Me.sprNhicList_Sheet3.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(14).Label = "산정특례진료여부"
        Me.sprNhicList_Sheet3.Columns.Get(14).Tag = "산정특례진료여부"
        Me.sprNhicList_Sheet3.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(14).Width = 63.0!
        Me.sprNhicList_Sheet3.Columns.Get(15).CellType = TextCellType16
        Me.sprNhicList_Sheet3.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet3.Columns.Get(15).Label = "세부내역조사표 Key값"
        Me.sprNhicList_Sheet3.Columns.Get(15).Tag = "세부내역조사표 Key값"
        Me.sprNhicList_Sheet3.Columns.Get(15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(15).Width = 68.0!
        Me.sprNhicList_Sheet3.Columns.Get(16).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(16).CellType = TextCellType17
        Me.sprNhicList_Sheet3.Columns.Get(16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(16).Label = "항목구분"
        Me.sprNhicList_Sheet3.Columns.Get(16).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(16).Tag = "항목구분"
        Me.sprNhicList_Sheet3.Columns.Get(16).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(17).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(17).CellType = TextCellType18
        Me.sprNhicList_Sheet3.Columns.Get(17).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(17).Label = "급여구분"
        Me.sprNhicList_Sheet3.Columns.Get(17).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(17).Tag = "급여구분"
        Me.sprNhicList_Sheet3.Columns.Get(17).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(18).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(18).CellType = TextCellType19
        Me.sprNhicList_Sheet3.Columns.Get(18).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(18).Label = "코드구분"
        Me.sprNhicList_Sheet3.Columns.Get(18).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(18).Tag = "코드구분"
        Me.sprNhicList_Sheet3.Columns.Get(18).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(19).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(19).CellType = TextCellType20
        Me.sprNhicList_Sheet3.Columns.Get(19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet3.Columns.Get(19).Label = "EDI코드"
        Me.sprNhicList_Sheet3.Columns.Get(19).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(19).Tag = "EDI코드"
        Me.sprNhicList_Sheet3.Columns.Get(19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(19).Width = 83.0!
        Me.sprNhicList_Sheet3.Columns.Get(20).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(20).CellType = TextCellType21
        Me.sprNhicList_Sheet3.Columns.Get(20).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet3.Columns.Get(20).Label = "EDI코드명"
        Me.sprNhicList_Sheet3.Columns.Get(20).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(20).Tag = "EDI코드명"
        Me.sprNhicList_Sheet3.Columns.Get(20).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(20).Width = 220.0!
        Me.sprNhicList_Sheet3.Columns.Get(21).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(21).CellType = TextCellType22
        Me.sprNhicList_Sheet3.Columns.Get(21).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet3.Columns.Get(21).Label = "1일투여량"
        Me.sprNhicList_Sheet3.Columns.Get(21).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(21).Tag = "1일투여량"
        Me.sprNhicList_Sheet3.Columns.Get(21).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(21).Width = 79.0!
        Me.sprNhicList_Sheet3.Columns.Get(22).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(22).CellType = TextCellType23
        Me.sprNhicList_Sheet3.Columns.Get(22).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet3.Columns.Get(22).Label = "총투여일수"
        Me.sprNhicList_Sheet3.Columns.Get(22).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(22).Tag = "총투여일수"
        Me.sprNhicList_Sheet3.Columns.Get(22).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(22).Width = 79.0!
        Me.sprNhicList_Sheet3.Columns.Get(23).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(23).CellType = TextCellType24
        Me.sprNhicList_Sheet3.Columns.Get(23).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet3.Columns.Get(23).Label = "1회투약량"
        Me.sprNhicList_Sheet3.Columns.Get(23).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(23).Tag = "1회투약량"
        Me.sprNhicList_Sheet3.Columns.Get(23).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(23).Width = 79.0!
        Me.sprNhicList_Sheet3.Columns.Get(24).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(24).CellType = TextCellType25
        Me.sprNhicList_Sheet3.Columns.Get(24).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet3.Columns.Get(24).Label = "본인부담금"
        Me.sprNhicList_Sheet3.Columns.Get(24).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(24).Tag = "본인부담금"
        Me.sprNhicList_Sheet3.Columns.Get(24).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(24).Width = 100.0!
        Me.sprNhicList_Sheet3.Columns.Get(25).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(25).CellType = TextCellType26
        Me.sprNhicList_Sheet3.Columns.Get(25).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet3.Columns.Get(25).Label = "공단부담금"
        Me.sprNhicList_Sheet3.Columns.Get(25).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(25).Tag = "공단부담금"
        Me.sprNhicList_Sheet3.Columns.Get(25).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(25).Width = 100.0!
        Me.sprNhicList_Sheet3.Columns.Get(26).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(26).CellType = TextCellType27
        Me.sprNhicList_Sheet3.Columns.Get(26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet3.Columns.Get(26).Label = "전액본인부담"
        Me.sprNhicList_Sheet3.Columns.Get(26).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(26).Tag = "전액본인부담"
        Me.sprNhicList_Sheet3.Columns.Get(26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(26).Width = 100.0!
        Me.sprNhicList_Sheet3.Columns.Get(27).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(27).CellType = TextCellType28
        Me.sprNhicList_Sheet3.Columns.Get(27).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet3.Columns.Get(27).Label = "선택진료료"
        Me.sprNhicList_Sheet3.Columns.Get(27).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(27).Tag = "선택진료료"
        Me.sprNhicList_Sheet3.Columns.Get(27).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(27).Width = 100.0!
        Me.sprNhicList_Sheet3.Columns.Get(28).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet3.Columns.Get(28).CellType = TextCellType29
        Me.sprNhicList_Sheet3.Columns.Get(28).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet3.Columns.Get(28).Label = "선택진료료외"
        Me.sprNhicList_Sheet3.Columns.Get(28).Locked = True
        Me.sprNhicList_Sheet3.Columns.Get(28).Tag = "선택진료료외"
        Me.sprNhicList_Sheet3.Columns.Get(28).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet3.Columns.Get(28).Width = 100.0!
        Me.sprNhicList_Sheet3.Columns.Get(29).Label = "Text"
        Me.sprNhicList_Sheet3.Columns.Get(29).Tag = "Text"
        Me.sprNhicList_Sheet3.Columns.Get(29).Visible = False
        Me.sprNhicList_Sheet3.Columns.Get(29).Width = 200.0!
        Me.sprNhicList_Sheet3.RowHeader.Columns.Default.Resizable = False
        Me.sprNhicList_Sheet3.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'frmNhicList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 862)
        Me.Controls.Add(Me.pnlMiddle)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTopSecond)
        Me.Controls.Add(Me.pnlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNhicList"
        Me.Text = "건강보험 진료비실태조사"
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.pnlTopSecond.ResumeLayout(False)
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlMiddle.ResumeLayout(False)
        CType(Me.sprNhicList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprNhicList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprNhicList_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprNhicList_Sheet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
