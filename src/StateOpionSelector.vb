''' <summary>
''' Presents a numbered set of status options as radio buttons whose labels depend on RadioTextType,
''' and exposes the chosen option as its number through Value. ChangeControlsProps writes the label
''' set for the current type, and the RadioButtons list maps each number to its button so that Value
''' can read and write by position. RadioClear either unchecks every option or checks the first one,
''' while the remaining properties pass straight through to optStatus6 and the caption control.
''' </summary>
Public Class StateOpionSelector
    Private _radioTextType As RadioTextType = RadioTextType.외래
    Private _radioClear As ClearType = ClearType.[False]

    ''' <summary>
    ''' Slot 0 is Nothing so that each button's list index equals its number; the 외래 list holds six
    ''' buttons and every other type five, so optStatus6 can be reached through Value only under 외래.
    ''' </summary>
    Private ReadOnly Property RadioButtons As List(Of RadioButton)
        Get
            If _radioTextType = RadioTextType.외래 Then

                Return New List(Of RadioButton) From {
                    Nothing, optStatus1, optStatus2, optStatus3, optStatus4, optStatus5, optStatus6
                }
            Else

                Return New List(Of RadioButton) From {
                    Nothing, optStatus1, optStatus2, optStatus3, optStatus4, optStatus5
                }
            End If

        End Get
    End Property

    Sub New()

        InitializeComponent()
        ' Must run after InitializeComponent because it writes to the option controls created
        ' there; labels start as the 외래 set since that is the initial type.
        ChangeControlsProps()
    End Sub


    Private Sub ChangeControlsProps()

        Select Case _radioTextType
            Case RadioTextType.외래
                optStatus1.Text = "1.계속 외래 내원"
                optStatus2.Text = "2.귀 원에 입원"
                optStatus3.Text = "3.타 원에 입원"
                optStatus4.Text = "4.타 기관으로 전원"
                optStatus5.Text = "5.사망"
                optStatus6.Text = "6.기타 내원 중단"
            Case RadioTextType.입원
                optStatus1.Text = "1.계속 입원"
                optStatus2.Text = "2.타 기관으로 전원"
                optStatus3.Text = "3.사망"
                optStatus4.Text = "4.퇴원"
                optStatus5.Text = "5.기타입원중단"
            Case RadioTextType.질병
                optStatus1.Text = "1.당뇨병"
                optStatus2.Text = "2.고혈압"
                optStatus3.Text = "3.사구체신염"
                optStatus4.Text = "4.기타"
                optStatus5.Text = "5.모름"
            ' 투석 writes no labels, so the buttons keep whatever text they already had.
            Case RadioTextType.투석

        End Select
    End Sub
    Private Sub ChangeRadioCleanControls()
        Select Case _radioClear
            Case ClearType.[True]
                optStatus1.Checked = False
                optStatus2.Checked = False
                optStatus3.Checked = False
                optStatus4.Checked = False
                optStatus5.Checked = False
                optStatus6.Checked = False
            Case ClearType.[False]
                optStatus1.Checked = True
        End Select
    End Sub

    Public Property RadioTextType As RadioTextType
        Get
            Return _radioTextType
        End Get
        Set
            ' Labels are rewritten only on a real change, so assigning the current type again does
            ' nothing.
            If _radioTextType <> Value Then
                _radioTextType = Value
                ChangeControlsProps()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(True)>
    Public Property RadioClear As ClearType
        Get
            Return _radioClear
        End Get
        Set(ByVal Value As ClearType)
            _radioClear = Value
            ChangeRadioCleanControls()
        End Set
    End Property

    <System.ComponentModel.DefaultValue(True)>
    Public Property RadioVisible As Boolean
        Get
            Return optStatus6.Visible
        End Get
        Set(ByVal value As Boolean)
            optStatus6.Visible = value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(False)>
    Public Property GroupCaption As String
        Get
            Return picCount.Text
        End Get
        Set(ByVal Value As String)
            picCount.Text = Value
        End Set
    End Property

    Public Property GroupTitle As String
        Get
            Return picCount.Text
        End Get
        Set(value As String)
            picCount.Text = value
        End Set
    End Property

    Public Property Value As String
        Get
            ' The Nothing slot is skipped and the index of the first checked button is its number,
            ' e.g. optStatus3 checked gives 3; with none checked FindIndex yields -1 and 0 is
            ' returned instead.
            Dim idx = RadioButtons.FindIndex(Function(x) x IsNot Nothing AndAlso x.Checked)
            Return If(idx < 0, 0, idx)
        End Get
        Set(ByVal value As String)
            ' Val reads the leading number of the text, so "3" under 외래 selects optStatus3 because
            ' the list count 7 is greater than 3; "0", empty or non-numeric text, or a number past
            ' the list such as "6" under 입원 where the count is 6, falls to the branch that
            ' unchecks every button.
            Dim idx = CInt(Val(value))
            If idx > 0 AndAlso RadioButtons.Count > idx Then
                RadioButtons(idx).Checked = True
            Else
                For Each rd In RadioButtons
                    If rd IsNot Nothing Then rd.Checked = False
                Next
            End If

        End Set
    End Property
End Class
