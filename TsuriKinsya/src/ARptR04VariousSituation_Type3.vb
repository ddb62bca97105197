' Declares the controls and private state of an ActiveReports 3 report class that inherits
' ActiveReport3 and carries the designer-generated attribute. Most controls are text boxes in
' numbered families such as txtTNo, txtSia, txtSib and the Max families, with a few lines and
' default-named boxes between them. The private fields hold two form objects, an input-data
' object, a calculation object, an ArrayList, ten DataTables, a Boolean, an Integer direction and
' a wait dialog, and each starts as Nothing, False or zero until assigned. Because the class is
' Partial, the compiler may join several declarations of it into one type, so all of them can use
' these fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Every control here is declared Friend WithEvents, so a method with a Handles clause on one
    ''' of them is attached when the field is assigned and detached when the field is set to another
    ''' object or Nothing. Line controls such as this one and Line3 draw rules on the page and hold
    ''' no data.
    ''' </summary>
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtTNo01 to txtTNo21 belong to the first block. The run is split by other declarations after
    ''' 18, which has no effect on layout.
    ''' </summary>
    Friend WithEvents txtTNo01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Counting 01 to 18 before Line3 and TextBox5 and 19 to 21 after them gives the twenty-one
    ''' members of this run, with no number skipped.
    ''' </summary>
    Friend WithEvents txtTNo21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The second block has the same families and counts as the first, with every suffix shifted by
    ''' 21. For example, txtSia01 corresponds to txtSia22, and txtP21 to txtP42.
    ''' </summary>
    Friend WithEvents txtJyoutaiNo2 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtJyoutaiNo2 and txtPosition2 end in a single digit, not a two-digit index, so the
    ''' shift-by-21 rule for the numbered families does not apply to them.
    ''' </summary>
    Friend WithEvents txtPosition2 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtSia22 to txtSia42 give 21 members, the same count as txtSia01 to txtSia21.
    ''' </summary>
    Friend WithEvents txtSia22 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The suffixes climb by one with no gap from 22 to 42; for example, the eleventh member of the
    ''' run, txtSia32, is 22 plus 10.
    ''' </summary>
    Friend WithEvents txtSia23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia42 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox31 sits between the txtSia and txtSib runs and keeps a default-style name, so its
    ''' name says nothing about what it shows.
    ''' </summary>
    Friend WithEvents TextBox31 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtSib22 to txtSib42 match txtSia22 to txtSia42 in range.
    ''' </summary>
    Friend WithEvents txtSib22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib30 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtFiMax53 through txtFiMax62 are ten consecutive members, 62 minus 53 plus one, and their
    ''' numbers do not continue the run just before them.
    ''' </summary>
    Friend WithEvents txtFiMax53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax62 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox113, like TextBox5 and TextBox31, is named by number only and belongs to no family.
    ''' </summary>
    Friend WithEvents TextBox113 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' These three are the last numbered controls and close every family at 63.
    ''' </summary>
    Friend WithEvents txtVMax63 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtVMax and txtPMax appear in these declarations only with the suffix 63, which they share
    ''' with txtFiMax63, so the same index 63 reaches all three families.
    ''' </summary>
    Friend WithEvents txtPMax63 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' With this member txtFiMax runs from 53 to 63 without a gap: the ten declared above plus this
    ''' one make eleven.
    ''' </summary>
    Friend WithEvents txtFiMax63 As DataDynamics.ActiveReports.TextBox

#Region "レポート固有のフィールド"
#Region "他フォームオブジェクトフィールド"
    ''' <summary>
    ''' フォームオブジェクト(frmR)
    ''' </summary>
    ''' <remarks></remarks>
    Private _IstFrmRMain As FrmRMain
    ''' <summary>
    ''' フォームオブジェクト(frmRSub)
    ''' </summary>
    ''' <remarks></remarks>
    Private _IstFrmRsub As FrmRSub

#End Region

#Region "クラスオブジェクト"

    ''' <summary>入力データオブジェクト</summary>
    Private _IstInputData As Cls.ClsDataRenzoku
    ''' <summary>算出クラスオブジェクト</summary>
    Private _IstCalcR As Cls.ClsCalcR
#End Region

    ''' <summary>対象号機情報</summary>
    Private _AryTNo As System.Collections.ArrayList

#Region "データテーブルフィールド"

    ''' <summary>センサー情報テーブル</summary>
    Private _dtEnsen As DataTable
    ''' <summary>記録計Ｉテーブル２集約(Top)</summary>
    Private _dtSia2 As DataTable
    ''' <summary>記録計Ｉテーブル２集約(Bottom)</summary>
    Private _dtSib2 As DataTable
    ''' <summary>記録計Ｖテーブル２(Bottom）集約</summary>
    Private _dtV2 As DataTable
    ''' <summary>記録計Ｆテーブル２集約</summary>
    Private _dtSu2 As DataTable
    ''' <summary>記録計Ｐテーブル２集約(Bottom）</summary>
    Private _dtP2 As DataTable
    ''' <summary>記録計流量テーブル２集約(Bottom）</summary>
    Private _dtFi2 As DataTable
    ''' <summary>最大計有効データ（電流）</summary>
    Private _dtVM As DataTable
    ''' <summary>最大計有効データ（ポンプ負荷）</summary>
    Private _dtPM As DataTable
    ''' <summary>最大計有効データ（流量）</summary>
    Private _dtFiM As DataTable

#End Region

    ''' <summary>
    ''' As a Boolean field, this reads False until something assigns it.
    ''' </summary>
    Private _PrintTani As Boolean

    '向き
    Private _Houkou As Integer

    'データ設定ステータスバー用
    Dim _dlgWait As dlgWait
#End Region

End Class
