' Builds tension tables along a chain of spans, in CGS and SI, for a connecting rope and for a
' pulling setup. Each method makes a square table with one column per scenario 0..N and one row
' per support point 0..N, where N is the row count of _dtEnsen. It seeds the starting end, then
' walks span by span in the direction set by _Houkou. Each step adds a slope and friction term to
' the previous point's tension. Span lengths come from _dtEnsen, height differences from
' _dtHoseiShijiKouteisa and loaded lengths from _dtLx2_Cgs or _dtLx2_Si. Both CGS methods store
' their result in _dtR2_Cgs and both SI methods in _dtR2_Si, so only the last method called in
' each unit leaves its table there.
Imports System.Data.SqlClient

Partial Public Class ClsCalcR
    Implements IDisposable


'*******************************************************************************
'　機能： 連結ロープの牽引力テーブルを算出する(CGS)
'　戻値： 
'*******************************************************************************
    Private Function CalcRenketsuRopeCgsTension() As Boolean

        ' The table is filled in memory and copied out at the end, because the Using block
        ' disposes it on exit.
        Using dt As New DataTable("連結ロープの牽引力_CGS")

            ' Each pass adds one column and one row, giving N+1 of each. Span i lies between rows
            ' i-1 and i. Cells are typed String, so every tension written is stored as text and
            ' parsed back with CType when the next point reads it.
            For i As Integer = 0 To _dtEnsen.Rows.Count
                dt.Columns.Add(i.ToString, GetType(String))
                dt.Rows.Add()
            Next

            ' Marks whether the current span must run the tension recurrence below. It is set
            ' inside the branch ladder and cleared before the recurrence runs, so one span's
            ' decision never carries over to the next.
            Dim IsMustReLoop As Boolean = False

            For iCol As Integer = 0 To _dtEnsen.Rows.Count

                Dim iRow_Start As Integer
                Dim iRow_End As Integer
                Dim iRow_Kaizou As Integer

                ' Direction 0 seeds row 0 and walks spans 1..N upward. Direction 1 seeds row N and
                ' walks spans N..1 downward. Only these two values set the loop bounds.
                Select Case _Houkou
                    Case 0
                        dt.Rows(0).Item(iCol) = _RenketsuWRIniTension_CGS
                        iRow_Start = 1
                        iRow_End = _dtEnsen.Rows.Count
                        iRow_Kaizou = 1
                    Case 1
                        dt.Rows(_dtEnsen.Rows.Count).Item(iCol) = _RenketsuWRIniTension_CGS
                        iRow_Start = _dtEnsen.Rows.Count
                        iRow_End = 1
                        iRow_Kaizou = -1
                End Select

                For iRow As Integer = iRow_Start To iRow_End Step iRow_Kaizou

                    ' Span iRow reads row iRow-1 of the height table. In backward travel the
                    ' height is negated, so the slope sign follows the direction of travel rather
                    ' than the table's order.
                    Dim _Hcgs As Double '支持点の高低差
                    Select Case _Houkou
                        Case 0
                            _Hcgs = CDbl(_dtHoseiShijiKouteisa.Rows(iRow - 1).Item("補正支持点高低差"))
                        Case 1
                            _Hcgs = ((-1.0#) * CDbl(_dtHoseiShijiKouteisa.Rows(iRow - 1).Item("補正支持点高低差")))
                    End Select
                    ' Slope angle of the span in radians, from height over horizontal span S(m).
                    ' For example, a 10 rise over a 100 span gives atan(0.1), about 0.0997 rad or
                    ' 5.71 degrees.
                    Dim sita As Double = Math.Atan(_Hcgs / CDbl(_dtEnsen.Rows(iRow - 1).Item("S(m)")))
                    ' Friction factor grows with the slope in degrees. A level span gives 0.07,
                    ' and 30 degrees gives 30/300 + 0.07 = 0.17. MyAbs makes downhill and uphill
                    ' spans give the same k.
                    Dim k As Double = Gslsn08.Sys.MathSn.MyAbs(sita * 180.0# / 3.1415926535897936) / 300.0# + 0.07

                    Dim Kiago_Zouka_Keisu As Double

                    ' The growth rate is skipped on the first span in the direction of travel:
                    ' span 1 going forward, span N going backward. That way the seeded tension
                    ' enters the first step unscaled.
                    Select Case _Houkou
                        Case 0
                            If iRow = 1 Then
                                Kiago_Zouka_Keisu = 0.0#
                            Else
                                Kiago_Zouka_Keisu = CType(_RenketsuWRTensionZoukaritsu, Double)
                            End If
                        Case 1
                            If iRow = _dtEnsen.Rows.Count Then
                                Kiago_Zouka_Keisu = 0.0#
                            Else
                                Kiago_Zouka_Keisu = CType(_RenketsuWRTensionZoukaritsu, Double)
                            End If
                    End Select

                    ' _Mi is the loaded length for this span and scenario divided by
                    ' _TsurikinSpace and passed through MyRound. It multiplies _TsurikinWeight_CGS
                    ' in the load below.
                    Dim _Mi As Double = Gslsn08.Sys.MathSn.MyRound(CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol)) / CDbl(_TsurikinSpace), 0, False, "")


                    Dim _Tencho As Double

                    ' The If ladder picks the zero, seed and compute pattern from direction and
                    ' state. The final Else takes every combination not matched above, including
                    ' direction 0 with a state other than 0 or 2.
                    If _Houkou = 0 AndAlso _KentouJyoutai = 0 Then ' 順――10KN引
                        ' In forward pull, column c computes rows 1..c and zeroes rows after c.
                        ' For example, with N = 3 and column 2, rows 1 and 2 get tensions and row
                        ' 3 gets 0.
                        If iRow > iCol Then
                            dt.Rows(iRow).Item(iCol) = 0
                        Else
                            _Tencho = CDbl(_HuzokuTaniWeight_CGS + _RenketsuTaniWeight_CGS) * CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_CGS) * _Mi
                            IsMustReLoop = True
                        End If
                    ElseIf _Houkou = 0 AndAlso _KentouJyoutai = 2 Then ''順10KN押
                        ' In forward push, column c zeroes rows below c and drops the row 0 seed.
                        ' It restarts from the initial tension at row c and computes only rows
                        ' after c. At iRow = c the flag stays unset, so row c keeps the seed.
                        If iRow < iCol Then
                            dt.Rows(iRow).Item(iCol) = 0
                        ElseIf iRow = iCol Then
                            dt.Rows(0).Item(iCol) = 0
                            dt.Rows(iRow).Item(iCol) = _RenketsuWRIniTension_CGS
                            _Tencho = CDbl(_HuzokuTaniWeight_CGS + _RenketsuTaniWeight_CGS) * CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_CGS) * _Mi
                        Else
                            _Tencho = CDbl(_HuzokuTaniWeight_CGS + _RenketsuTaniWeight_CGS) * CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_CGS) * _Mi
                            IsMustReLoop = True
                        End If
                    ElseIf _Houkou = 1 AndAlso _KentouJyoutai = 0 Then ''逆10KN引
                        ' In backward pull, the zero is written into row iRow itself, while the
                        ' recurrence fills row iRow-1. For example, with N = 3 and column 1, spans
                        ' 3 and 2 fill rows 2 and 1, then span 1 sets row 1 to 0.
                        If iRow < _dtEnsen.Rows.Count - iCol Then
                            dt.Rows(iRow).Item(iCol) = 0
                        Else
                            _Tencho = CDbl(_HuzokuTaniWeight_CGS + _RenketsuTaniWeight_CGS) * CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_CGS) * _Mi
                            IsMustReLoop = True
                        End If
                        ' After the last span of the last column, row 0 is zeroed in columns
                        ' 0..N-1. Only column N keeps the value computed into row 0.
                        If iRow = iRow_End AndAlso iCol = _dtEnsen.Rows.Count Then
                            For i As Integer = 0 To dt.Rows.Count - 2
                                dt.Rows(0).Item(i) = 0
                            Next
                        End If
                    Else
                        ' In the remaining case, rows above N-c are zeroed. Row N-c is reseeded
                        ' with the initial tension, and the recurrence fills rows N-c-1 down to 0.
                        If iRow > _dtEnsen.Rows.Count - iCol Then
                            dt.Rows(iRow).Item(iCol) = 0
                        ElseIf iRow = _dtEnsen.Rows.Count - iCol Then
                            dt.Rows(iRow).Item(iCol) = _RenketsuWRIniTension_CGS
                            _Tencho = CDbl(_HuzokuTaniWeight_CGS + _RenketsuTaniWeight_CGS) * CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_CGS) * _Mi
                            IsMustReLoop = True
                        Else
                            _Tencho = CDbl(_HuzokuTaniWeight_CGS + _RenketsuTaniWeight_CGS) * CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_CGS) * _Mi
                            IsMustReLoop = True
                        End If
                        ' For column N every span row was zeroed, because every iRow exceeds N-N =
                        ' 0. This final step puts the initial tension into row 0 of that column.
                        If iRow = iRow_End AndAlso iCol = _dtEnsen.Rows.Count Then
                            dt.Rows(0).Item(_dtEnsen.Rows.Count) = _RenketsuWRIniTension_CGS
                        End If
                    End If

                    ' Recurrence: next tension = previous tension × (1 + growth rate) + load ×
                    ' sin(angle) + k × load × cos(angle). For example, previous 10, rate 0.1, load
                    ' 100 on a level span gives 10 × 1.1 + 0 + 0.07 × 100 = 18.
                    If IsMustReLoop Then
                        IsMustReLoop = False

                        Select Case _Houkou
                            Case 0
                                ' Forward travel reads the point before the span, row iRow-1, and
                                ' writes the point after it, row iRow.
                                dt.Rows(iRow).Item(iCol) = CType(dt.Rows(iRow - 1).Item(iCol), Double) * (1.0# + Kiago_Zouka_Keisu) + _Tencho * Math.Sin(sita) + k * _Tencho * Math.Cos(sita)
                            Case 1
                                ' Backward travel reads row iRow and writes row iRow-1, so the
                                ' chain runs from row N down toward row 0.
                                dt.Rows(iRow - 1).Item(iCol) = CType(dt.Rows(iRow).Item(iCol), Double) * (1.0# + Kiago_Zouka_Keisu) + _Tencho * Math.Sin(sita) + k * _Tencho * Math.Cos(sita)
                        End Select

                    End If

                Next


            Next

            ' Copied before End Using disposes dt. CalcEnsenCgsTension writes this same field, so
            ' it replaces this table if called later.
            _dtR2_Cgs = dt.Copy

        End Using

    End Function

'*******************************************************************************
'　機能： 連結ロープの牽引力テーブルを算出する(SI)
'　戻値： 
'*******************************************************************************
    Private Function CalcRenketsuRopeSiTension() As Boolean

        ' Same walk, zeroing and seeding as the CGS connecting-rope method, using the SI weights,
        ' SI initial tension and _dtLx2_Si. The result goes to _dtR2_Si.
        Using dt As New DataTable("連結ロープの牽引力_SI")

            For i As Integer = 0 To _dtEnsen.Rows.Count
                dt.Columns.Add(i.ToString, GetType(String))
                dt.Rows.Add()
            Next

            Dim IsMustReLoop As Boolean = False

            For iCol As Integer = 0 To _dtEnsen.Rows.Count

                Dim iRow_Start As Integer
                Dim iRow_End As Integer
                Dim iRow_Kaizou As Integer

                Select Case _Houkou
                    Case 0
                        dt.Rows(0).Item(iCol) = _RenketsuWRIniTension_SI
                        iRow_Start = 1
                        iRow_End = _dtEnsen.Rows.Count
                        iRow_Kaizou = 1
                    Case 1
                        dt.Rows(_dtEnsen.Rows.Count).Item(iCol) = _RenketsuWRIniTension_SI
                        iRow_Start = _dtEnsen.Rows.Count
                        iRow_End = 1
                        iRow_Kaizou = -1
                End Select

                For iRow As Integer = iRow_Start To iRow_End Step iRow_Kaizou

                    Dim _H As Double '支持点の高低差
                    Select Case _Houkou
                        Case 0
                            _H = CDbl(_dtHoseiShijiKouteisa.Rows(iRow - 1).Item("補正支持点高低差"))
                        Case 1
                            _H = ((-1.0#) * CDbl(_dtHoseiShijiKouteisa.Rows(iRow - 1).Item("補正支持点高低差")))
                    End Select
                    Dim sita As Double = Math.Atan(_H / CDbl(_dtEnsen.Rows(iRow - 1).Item("S(m)")))
                    Dim k As Double = Gslsn08.Sys.MathSn.MyAbs(sita * 180.0# / 3.1415926535897936) / 300.0# + 0.07

                    Dim Kiago_Zouka_Keisu As Double

                    Select Case _Houkou
                        Case 0
                            If iRow = 1 Then
                                Kiago_Zouka_Keisu = 0.0#
                            Else
                                Kiago_Zouka_Keisu = CType(_RenketsuWRTensionZoukaritsu, Double)
                            End If
                        Case 1
                            If iRow = _dtEnsen.Rows.Count Then
                                Kiago_Zouka_Keisu = 0.0#
                            Else
                                Kiago_Zouka_Keisu = CType(_RenketsuWRTensionZoukaritsu, Double)
                            End If
                    End Select

                    ' The SI count uses the SI loaded-length table but the same _TsurikinSpace as
                    ' the CGS method.
                    Dim _Mi As Double = Gslsn08.Sys.MathSn.MyRound(CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol)) / CDbl(_TsurikinSpace), 0, False, "")


                    Dim _Tencho As Double

                    ' The same four-way ladder as in the CGS method. Its final Else again covers
                    ' every direction and state pair not matched by the first three tests.
                    If _Houkou = 0 AndAlso _KentouJyoutai = 0 Then ' 順――10KN引
                        If iRow > iCol Then
                            dt.Rows(iRow).Item(iCol) = 0
                        Else
                            _Tencho = CDbl(_HuzokuTaniWeight_SI + _RenketsuTaniWeight_SI) * CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_SI) * _Mi
                            IsMustReLoop = True
                        End If
                    ElseIf _Houkou = 0 AndAlso _KentouJyoutai = 2 Then ''順10KN押
                        If iRow < iCol Then
                            dt.Rows(iRow).Item(iCol) = 0
                        ElseIf iRow = iCol Then
                            dt.Rows(0).Item(iCol) = 0
                            dt.Rows(iRow).Item(iCol) = _RenketsuWRIniTension_SI
                            _Tencho = CDbl(_HuzokuTaniWeight_SI + _RenketsuTaniWeight_SI) * CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_SI) * _Mi
                        Else
                            _Tencho = CDbl(_HuzokuTaniWeight_SI + _RenketsuTaniWeight_SI) * CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_SI) * _Mi
                            IsMustReLoop = True
                        End If
                    ElseIf _Houkou = 1 AndAlso _KentouJyoutai = 0 Then ''逆10KN引
                        If iRow < _dtEnsen.Rows.Count - iCol Then
                            dt.Rows(iRow).Item(iCol) = 0
                        Else
                            _Tencho = CDbl(_HuzokuTaniWeight_SI + _RenketsuTaniWeight_SI) * CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_SI) * _Mi
                            IsMustReLoop = True
                        End If
                        ' As in CGS, this clears row 0 in columns 0..N-1 once the last column's
                        ' last span is done.
                        If iRow = iRow_End AndAlso iCol = _dtEnsen.Rows.Count Then
                            For i As Integer = 0 To dt.Rows.Count - 2
                                dt.Rows(0).Item(i) = 0
                            Next
                        End If
                    Else
                        If iRow > _dtEnsen.Rows.Count - iCol Then
                            dt.Rows(iRow).Item(iCol) = 0
                        ElseIf iRow = _dtEnsen.Rows.Count - iCol Then
                            dt.Rows(iRow).Item(iCol) = _RenketsuWRIniTension_SI
                            _Tencho = CDbl(_HuzokuTaniWeight_SI + _RenketsuTaniWeight_SI) * CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_SI) * _Mi
                            IsMustReLoop = True
                        Else
                            _Tencho = CDbl(_HuzokuTaniWeight_SI + _RenketsuTaniWeight_SI) * CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol)) + CDbl(_TsurikinWeight_SI) * _Mi
                            IsMustReLoop = True
                        End If
                        If iRow = iRow_End AndAlso iCol = _dtEnsen.Rows.Count Then
                            dt.Rows(0).Item(_dtEnsen.Rows.Count) = _RenketsuWRIniTension_SI
                        End If
                    End If

                    If IsMustReLoop Then
                        IsMustReLoop = False

                        Select Case _Houkou
                            Case 0
                                ' Forward SI step: the previous point's text value is parsed,
                                ' scaled by the growth rate, then the slope and friction terms of
                                ' the SI load are added.
                                dt.Rows(iRow).Item(iCol) = CType(dt.Rows(iRow - 1).Item(iCol), Double) * (1.0# + Kiago_Zouka_Keisu) + _Tencho * Math.Sin(sita) + k * _Tencho * Math.Cos(sita)
                            Case 1
                                dt.Rows(iRow - 1).Item(iCol) = CType(dt.Rows(iRow).Item(iCol), Double) * (1.0# + Kiago_Zouka_Keisu) + _Tencho * Math.Sin(sita) + k * _Tencho * Math.Cos(sita)
                        End Select

                    End If

                Next


            Next

            ' Copied out before disposal. CalcEnsenSiTension also writes _dtR2_Si, so whichever SI
            ' method runs last wins.
            _dtR2_Si = dt.Copy

        End Using

    End Function
'*******************************************************************************
'　機能： 牽引力テーブルを算出する(CGS)
'　戻値： 
'*******************************************************************************
    Private Function CalcEnsenCgsTension() As Boolean

        ' Unlike the connecting-rope methods, no cells are zeroed or reseeded. Every column is
        ' filled from the seed across all spans; only the unit weight applied to each span changes
        ' by scenario.
        Using dt As New DataTable("延線張力_CGS")

            For i As Integer = 0 To _dtEnsen.Rows.Count
                dt.Columns.Add(i.ToString, GetType(String))
                dt.Rows.Add()
            Next

            For iCol As Integer = 0 To _dtEnsen.Rows.Count

                Dim iRow_Start As Integer
                Dim iRow_End As Integer
                Dim iRow_Kaizou As Integer

                Select Case _Houkou
                    Case 0
                        ' The seed here is the attached-rope initial tension, and the growth rate
                        ' below is _huzokuTensionZoukaritsu rather than the connecting-rope rate.
                        dt.Rows(0).Item(iCol) = _HuzokuIniTension_CGS
                        iRow_Start = 1
                        iRow_End = _dtEnsen.Rows.Count
                        iRow_Kaizou = 1
                    Case 1
                        dt.Rows(_dtEnsen.Rows.Count).Item(iCol) = _HuzokuIniTension_CGS
                        iRow_Start = _dtEnsen.Rows.Count
                        iRow_End = 1
                        iRow_Kaizou = -1
                End Select

                For iRow As Integer = iRow_Start To iRow_End Step iRow_Kaizou

                    Dim _Hcgs As Double '支持点の高低差
                    Select Case _Houkou
                        Case 0
                            _Hcgs = CDbl(_dtHoseiShijiKouteisa.Rows(iRow - 1).Item("補正支持点高低差"))
                        Case 1
                            _Hcgs = ((-1.0#) * CDbl(_dtHoseiShijiKouteisa.Rows(iRow - 1).Item("補正支持点高低差")))
                    End Select
                    Dim sita As Double = Math.Atan(_Hcgs / CDbl(_dtEnsen.Rows(iRow - 1).Item("S(m)")))
                    Dim k As Double = Gslsn08.Sys.MathSn.MyAbs(sita * 180.0# / 3.1415926535897936) / 300.0# + 0.07

                    Dim Kiago_Zouka_Keisu As Double

                    Select Case _Houkou
                        Case 0
                            If iRow = 1 Then
                                Kiago_Zouka_Keisu = 0.0#
                            Else
                                Kiago_Zouka_Keisu = CType(_huzokuTensionZoukaritsu, Double)
                            End If
                        Case 1
                            If iRow = _dtEnsen.Rows.Count Then
                                Kiago_Zouka_Keisu = 0.0#
                            Else
                                Kiago_Zouka_Keisu = CType(_huzokuTensionZoukaritsu, Double)
                            End If
                    End Select

                    Dim _Mi As Double = Gslsn08.Sys.MathSn.MyRound(CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol)) / CDbl(_TsurikinSpace), 0, False, "")

                    ' The load here is unit weight times loaded length only, with no
                    ' _TsurikinWeight term.
                    Dim _Ten As Double
                    Select Case _Houkou
                        Case 0
                            ' Forward: spans past column c carry _HikiTaniWeight_CGS, and spans up
                            ' to c carry _HuzokuTaniWeight_CGS. For example, with N = 3 and column
                            ' 1, span 1 uses the attached-rope weight and spans 2 and 3 the
                            ' pulling-rope weight.
                            If iRow > iCol Then
                                _Ten = CDbl(_HikiTaniWeight_CGS) * CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol))
                            Else
                                _Ten = CDbl(_HuzokuTaniWeight_CGS) * CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol))
                            End If
                            ' Same recurrence as the connecting-rope methods, applied
                            ' unconditionally on every span.
                            dt.Rows(iRow).Item(iCol) = CType(dt.Rows(iRow - 1).Item(iCol), Double) * (1.0# + Kiago_Zouka_Keisu) + _Ten * Math.Sin(sita) + k * _Ten * Math.Cos(sita)
                        Case 1
                            ' Backward compares with the mirrored position N - c: spans up to
                            ' N - c use the pulling rope's weight.
                            If iRow <= _dtEnsen.Rows.Count - iCol Then
                                _Ten = CDbl(_HikiTaniWeight_CGS) * CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol))
                            Else
                                _Ten = CDbl(_HuzokuTaniWeight_CGS) * CDbl(_dtLx2_Cgs.Rows(iRow - 1).Item(iCol))
                            End If
                            ' Backward step reads the point at row iRow and writes row iRow-1,
                            ' ending at row 0 after span 1.
                            dt.Rows(iRow - 1).Item(iCol) = CType(dt.Rows(iRow).Item(iCol), Double) * (1.0# + Kiago_Zouka_Keisu) + _Ten * Math.Sin(sita) + k * _Ten * Math.Cos(sita)
                    End Select

                Next


            Next

            ' Copied before disposal into the field also written by CalcRenketsuRopeCgsTension.
            _dtR2_Cgs = dt.Copy

        End Using


    End Function
'*******************************************************************************
'　機能： 牽引力テーブルを算出する(SI)
'　戻値： 
'*******************************************************************************
    Private Function CalcEnsenSiTension() As Boolean

        ' SI counterpart of the CGS pulling table, with the same weight switch and recurrence,
        ' using the SI weights and _dtLx2_Si.
        Using dt As New DataTable("延線張力_SI")

            For i As Integer = 0 To _dtEnsen.Rows.Count
                dt.Columns.Add(i.ToString, GetType(String))
                dt.Rows.Add()
            Next

            For iCol As Integer = 0 To _dtEnsen.Rows.Count

                Dim iRow_Start As Integer
                Dim iRow_End As Integer
                Dim iRow_Kaizou As Integer

                Select Case _Houkou
                    Case 0
                        dt.Rows(0).Item(iCol) = _HuzokuIniTension_SI
                        iRow_Start = 1
                        iRow_End = _dtEnsen.Rows.Count
                        iRow_Kaizou = 1
                    Case 1
                        dt.Rows(_dtEnsen.Rows.Count).Item(iCol) = _HuzokuIniTension_SI
                        iRow_Start = _dtEnsen.Rows.Count
                        iRow_End = 1
                        iRow_Kaizou = -1
                End Select

                For iRow As Integer = iRow_Start To iRow_End Step iRow_Kaizou

                    Dim _H As Double '支持点の高低差
                    Select Case _Houkou
                        Case 0
                            _H = CDbl(_dtHoseiShijiKouteisa.Rows(iRow - 1).Item("補正支持点高低差"))
                        Case 1
                            _H = ((-1.0#) * CDbl(_dtHoseiShijiKouteisa.Rows(iRow - 1).Item("補正支持点高低差")))
                    End Select
                    Dim sita As Double = Math.Atan(_H / CDbl(_dtEnsen.Rows(iRow - 1).Item("S(m)")))
                    Dim k As Double = Gslsn08.Sys.MathSn.MyAbs(sita * 180.0# / 3.1415926535897936) / 300.0# + 0.07

                    Dim Kiago_Zouka_Keisu As Double

                    Select Case _Houkou
                        Case 0
                            If iRow = 1 Then
                                Kiago_Zouka_Keisu = 0.0#
                            Else
                                Kiago_Zouka_Keisu = CType(_huzokuTensionZoukaritsu, Double)
                            End If
                        Case 1
                            If iRow = _dtEnsen.Rows.Count Then
                                Kiago_Zouka_Keisu = 0.0#
                            Else
                                Kiago_Zouka_Keisu = CType(_huzokuTensionZoukaritsu, Double)
                            End If
                    End Select

                    Dim _Mi As Double = Gslsn08.Sys.MathSn.MyRound(CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol)) / CDbl(_TsurikinSpace), 0, False, "")

                    Dim _Ten As Double
                    Select Case _Houkou
                        Case 0
                            ' As in CGS, the switch point is column c going forward, so column 0
                            ' uses the pulling-rope weight on every span.
                            If iRow > iCol Then
                                _Ten = CDbl(_HikiTaniWeight_SI) * CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol))
                            Else
                                _Ten = CDbl(_HuzokuTaniWeight_SI) * CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol))
                            End If
                            dt.Rows(iRow).Item(iCol) = CType(dt.Rows(iRow - 1).Item(iCol), Double) * (1.0# + Kiago_Zouka_Keisu) + _Ten * Math.Sin(sita) + k * _Ten * Math.Cos(sita)
                        Case 1
                            ' Going backward, column 0 compares with N, so every span uses the
                            ' pulling-rope weight. Column N compares with 0, so every span uses
                            ' the attached-rope weight.
                            If iRow <= _dtEnsen.Rows.Count - iCol Then
                                _Ten = CDbl(_HikiTaniWeight_SI) * CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol))
                            Else
                                _Ten = CDbl(_HuzokuTaniWeight_SI) * CDbl(_dtLx2_Si.Rows(iRow - 1).Item(iCol))
                            End If
                            ' Backward SI recurrence, filling rows N-1 down to 0 from the seed in
                            ' row N.
                            dt.Rows(iRow - 1).Item(iCol) = CType(dt.Rows(iRow).Item(iCol), Double) * (1.0# + Kiago_Zouka_Keisu) + _Ten * Math.Sin(sita) + k * _Ten * Math.Cos(sita)
                    End Select

                Next


            Next

            ' Copied before disposal into _dtR2_Si, replacing any table left there by the SI
            ' connecting-rope method.
            _dtR2_Si = dt.Copy

        End Using


    End Function

End Class
