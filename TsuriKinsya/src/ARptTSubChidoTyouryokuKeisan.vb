' Fills the text boxes of a report on sag and tension for one span by swapping placeholder markers
' in each box's designed text for calculated values. The constructor reads shared state once from
' the main form, its calculation object and the sub form. When the report starts, ReportStart
' calls ChidoTensionView, which replaces "@", "@1" and "@@@" in each box. The print-unit flag
' chooses between row 0 of the result table with kN labels and row 1 with kgf labels. The maximum
' tension comes from the input data rather than the table, and TaniTrans converts it when the
' input and print units differ.
Partial Public Class ARptTSubChidoTyouryokuKeisan

#Region "メンバ変数"
    Private _IstFrmTMain As FrmTMain

    Private _IstCalcT As Cls.ClsCalcT

    ''' <summary>
    ''' Result table read by ChidoTensionView: row 0 supplies the values printed in kN and row 1 the
    ''' values printed in kgf, so it needs at least two rows.
    ''' </summary>
    Private _dtChidoTensionResult As DataTable

    ''' <summary>
    ''' True when the input values are in SI units, as the branch comments in ChidoTensionView show;
    ''' this decides whether the maximum tension needs converting.
    ''' </summary>
    Private _InputTani As Boolean
    ''' <summary>
    ''' True prints in SI units (kN); False prints in engineering units (kgf).
    ''' </summary>
    Private _PrintTani As Boolean

    ''' <summary>
    ''' Source of MSK_MaxSouteiTension, which is printed as the maximum tension instead of a value
    ''' from the result table.
    ''' </summary>
    Private _InputData As Cls.ClsDataTandoku

#End Region

#Region "プロパティ"

#End Region


#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' Creates the designer controls, so the text boxes hold their template text with markers
        ' before ReportStart edits them.
        Me.InitializeComponent()

        ' The main form instance is set first because the next three fields and the input-unit
        ' flag are all read through it.
        Me._IstFrmTMain = FrmTMain.IstFrmTMain

        Me._IstCalcT = Me._IstFrmTMain.IstCalcT

        Me._dtChidoTensionResult = Me._IstCalcT.DtChidoTensionCalcData(True)

        Me._InputTani = Me._IstFrmTMain.IsInputTani

        ' The print-unit flag comes from the sub form, unlike the input-unit flag, which comes
        ' from the main form.
        Me._PrintTani = FrmTSub.IstFrmTSub.IsPrintTani

        Me._InputData = Me._IstFrmTMain.InputValueData


    End Sub

#End Region


#Region "ReportEvents"

    ''' <summary>
    ''' Fills the text boxes when the report starts, before any output is rendered.
    ''' </summary>
    Private Sub ARptTSubChidoTyouryokuKeisan_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        '計算結果
        Me.ChidoTensionView()

    End Sub

#End Region

    ''' <summary>
    ''' Each Replace edits the box's current text, so a second call would find no markers left and
    ''' change nothing.
    ''' </summary>
    Private Sub ChidoTensionView()

        '** スパン **
        Me.txtSpan.Text = Me.txtSpan.Text.Replace(
                                               "@", FrmTSub.IstFrmTSub.Span)

        Dim ChidoTension As DataRow = Nothing

        Dim InputT As String = ""

        ' One of the two branches always runs, so every marker is replaced with either the kN row
        ' or the kgf row.
        If Me._PrintTani = True Then

            ' Row 0 holds the values for SI output.
            ChidoTension = Me._dtChidoTensionResult.Rows(0)

            ''' <summary>
            ''' 無負荷時弛度(d)
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtD.Text = Me.txtD.Text.Replace(
                                                "@", ChidoTension("無負荷時弛度(d)").ToString)

            '''<summary>
            ''' 無負荷時張力(T)
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtT.Text = Me.txtT.Text.Replace(
                                             "@1", ChidoTension("無負荷時張力(T)").ToString)
            ' "@1" receives the number and "@@@" receives the unit; "kN " carries a trailing space
            ' so it has the same three characters as "kgf".
            Me.txtT.Text = Me.txtT.Text.Replace("@@@", "kN ")

            ''' <summary>
            ''' 弛度増加量(⊿d)
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtDeltaD.Text = Me.txtDeltaD.Text.Replace(
                                             "@", ChidoTension("弛度増加量(⊿d)").ToString)


            ''' <summary>
            ''' 作業時弛度(d')
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtDDash.Text = Me.txtDDash.Text.Replace(
                                                "@", ChidoTension("作業時弛度(d')").ToString)

            '''<summary>
            ''' 作業時張力(T')
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtTDash.Text = Me.txtTDash.Text.Replace(
                                               "@1", ChidoTension("作業時張力(T')").ToString)
            Me.txtTDash.Text = Me.txtTDash.Text.Replace("@@@", "kN ")

            ''' <summary>
            ''' 作業時横振れ巾(L')
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtLDash.Text = Me.txtLDash.Text.Replace(
                                             "@", ChidoTension("作業時横振れ巾(L')").ToString)

            ''' <summary>
            ''' 最大負荷時弛度(Dmax)
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtDMax.Text = Me.txtDMax.Text.Replace(
                                                "@", ChidoTension("最大負荷時弛度(Dmax)").ToString)

            ''' <summary>
            ''' 最大負荷時張力(Tmax)
            ''' </summary>
            ''' <remarks></remarks>
            If Me._InputTani = True And Me._PrintTani = True Then
                '入力:SI単位、出力:SI単位
                Me.txtTmax.Text = Me.txtTmax.Text.Replace(
                                                    "@1", Me._InputData.MSK_MaxSouteiTension)
                ' Input and output are both SI, so the stored value is printed as it is.
                Me.txtTmax.Text = Me.txtTmax.Text.Replace("@@@", "kN ")
            ElseIf Me._InputTani = False And Me._PrintTani = True Then
                '入力:工業単位、出力:SI単位
                InputT = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(Me._InputData.MSK_MaxSouteiTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kgf_kN).ToString("0.00")
                ' The engineering-unit input is converted from kgf to kN and formatted with two
                ' decimals ("0.00") before it goes into the box.
                Me.txtTmax.Text = Me.txtTmax.Text.Replace(
                                                    "@1", InputT)
                Me.txtTmax.Text = Me.txtTmax.Text.Replace("@@@", "kN ")
            End If

            ''' <summary>
            ''' 最大負荷時横振れ巾(Lmax)
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtLmax.Text = Me.txtLmax.Text.Replace(
                                                "@", ChidoTension("最大負荷時横振れ巾(Lmax)").ToString)
        Else
            ' Row 1 holds the values for engineering-unit output.
            ChidoTension = Me._dtChidoTensionResult.Rows(1)

            ''' <summary>
            ''' 無負荷時弛度(d)
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtD.Text = Me.txtD.Text.Replace(
                                                "@", ChidoTension("無負荷時弛度(d)").ToString)

            '''<summary>
            ''' 無負荷時張力(T)
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtT.Text = Me.txtT.Text.Replace(
                                             "@1", ChidoTension("無負荷時張力(T)").ToString)
            ' The unit label "kgf" fills the same three-character "@@@" marker that "kN " fills in
            ' the SI branch.
            Me.txtT.Text = Me.txtT.Text.Replace("@@@", "kgf")

            ''' <summary>
            ''' 弛度増加量(⊿d)
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtDeltaD.Text = Me.txtDeltaD.Text.Replace(
                                             "@", ChidoTension("弛度増加量(⊿d)").ToString)


            ''' <summary>
            ''' 作業時弛度(d')
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtDDash.Text = Me.txtDDash.Text.Replace(
                                                "@", ChidoTension("作業時弛度(d')").ToString)

            '''<summary>
            ''' 作業時張力(T')
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtTDash.Text = Me.txtTDash.Text.Replace(
                                               "@1", ChidoTension("作業時張力(T')").ToString)
            Me.txtTDash.Text = Me.txtTDash.Text.Replace("@@@", "kgf")

            ''' <summary>
            ''' 作業時横振れ巾(L')
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtLDash.Text = Me.txtLDash.Text.Replace(
                                             "@", ChidoTension("作業時横振れ巾(L')").ToString)

            ''' <summary>
            ''' 最大負荷時弛度(Dmax)
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtDMax.Text = Me.txtDMax.Text.Replace(
                                                "@", ChidoTension("最大負荷時弛度(Dmax)").ToString)

            ''' <summary>
            ''' 最大負荷時張力(Tmax)
            ''' </summary>
            ''' <remarks></remarks>
            If Me._InputTani = False And Me._PrintTani = False Then
                '入力:工業単位、出力:工業単位
                Me.txtTmax.Text = Me.txtTmax.Text.Replace(
                                                    "@1", Me._InputData.MSK_MaxSouteiTension)
                ' Input and output are both engineering units, so the stored value is printed
                ' without conversion.
                Me.txtTmax.Text = Me.txtTmax.Text.Replace("@@@", "kgf")
            ElseIf Me._InputTani = True And Me._PrintTani = False Then
                '入力:SI単位、出力:工業単位
                InputT = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(Me._InputData.MSK_MaxSouteiTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kN_kgf).ToString("0")
                ' The SI input is converted from kN to kgf and formatted with "0", so it prints as
                ' a whole number.
                Me.txtTmax.Text = Me.txtTmax.Text.Replace(
                                                    "@1", InputT)
                ' Since PrintTani is False here, the two conditions cover both values of
                ' InputTani, so the Tmax markers are always filled.
                Me.txtTmax.Text = Me.txtTmax.Text.Replace("@@@", "kgf")
            End If

            ''' <summary>
            ''' 最大負荷時横振れ巾(Lmax)
            ''' </summary>
            ''' <remarks></remarks>
            Me.txtLmax.Text = Me.txtLmax.Text.Replace(
                                                "@", ChidoTension("最大負荷時横振れ巾(Lmax)").ToString)

        End If

    End Sub

End Class
