' Declares the fields of a report class built on the ActiveReports 3 engine. The report's controls
' are text boxes arranged in numbered series (txtTsb17 to 21, txtTo01 to 20, txtDip01 to 20 and
' txtR01 to 21), plus a few loose text boxes and one line. Private fields hold the report's
' working state: references to two forms, an input data object, a calculation object, a list,
' eight DataTables, a flag, a wait dialog and a counter. Every control is declared WithEvents, so
' event handlers in this class can bind to it with Handles clauses.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports Microsoft.VisualBasic.DateAndTime

Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptR03ChidoTension_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' This series starts at 17 and runs to 21, so it has five boxes, unlike the other series.
    ''' </summary>
    Friend WithEvents txtTsb17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsb18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsb19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsb20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsb21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The unnumbered TextBox44, TextBox45, TextBox66, TextBox30 and TextBox1 sit between the
    ''' series. Their purpose is not given by these declarations, so rely on the designer layout
    ''' rather than the declaration order.
    ''' </summary>
    Friend WithEvents TextBox44 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Twenty boxes, To01 to To20. The suffix matches the _dtTo2 table below.
    ''' </summary>
    Friend WithEvents txtTo01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Twenty boxes, Dip01 to Dip20, the same count as the To series. The suffix matches _dtDip2.
    ''' </summary>
    Friend WithEvents txtDip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox66 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This is a Line control, not a text box, so text-box members cannot be used on it.
    ''' </summary>
    Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Twenty-one boxes, R01 to R21, one more than the To and Dip series. Code that fills these by
    ''' index must allow for 21.
    ''' </summary>
    Friend WithEvents txtR01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtR21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' These form references are Private, while the controls above are Friend. Outside the class
    ''' they can be reached only through members this class exposes.
    ''' </summary>
    Private _IstFrmRMain As FrmRMain
    Private _IstFrmRsub As FrmRSub
    Private _IstInputData As Cls.ClsDataRenzoku
    Private _IstCalcR As Cls.ClsCalcR

    ''' <summary>
    ''' An ArrayList stores its items as Object, so each item read back must be cast to its real
    ''' type.
    ''' </summary>
    Private _AryTNo As ArrayList

    Private _dtEnsen As DataTable

    ''' <summary>
    ''' Seven tables end in 2. The Tsb, To, Dip and R names match the control series above, which
    ''' suggests each table pairs with its series.
    ''' </summary>
    Private _dtTsa2 As DataTable
    Private _dtTsb2 As DataTable
    Private _dtTo2 As DataTable
    Private _dtDip2 As DataTable
    Private _dtR2 As DataTable
    Private _dtD2M As DataTable
    Private _dtL2M As DataTable
    ''' <summary>
    ''' As a Boolean field this starts as False until it is assigned.
    ''' </summary>
    Private _PrintTani As Boolean


    Private _dlgWait As dlgWait

    ''' <summary>
    ''' As an Integer field this starts at 0 and holds 32-bit signed values.
    ''' </summary>
    Private _fetchCount As Integer


End Class
