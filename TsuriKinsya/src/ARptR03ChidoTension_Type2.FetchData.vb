' Fills one ActiveReports detail record per FetchData call from DataTables built elsewhere in the
' class. Each table row feeds one numbered set of text boxes, and each fetch reads the next table
' column. A call counter picks that column, ends the data and drives the wait dialog's progress.
' Labels and footer maxima are written only while the counter is zero, so it has to start there.
' Position captions depend on the input state and the direction flag.
Partial Public Class ARptR03ChidoTension_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "メンバ変数"

#End Region

    '結合されたカラムの値が設定される際に発生
    Private Sub ARptR03ChidoTension_Type2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        ' The counter runs from 0 to Rows.Count, so 20 route rows give 21 records. After that, EOF
        ' is never set to False and the report ends. Every table needs at least that many columns.
        If _fetchCount < (Me._dtEnsen.Rows.Count + 1) Then
            eArgs.EOF = False

            If Me._dlgWait IsNot Nothing Then
                Me._dlgWait.NowCount(_fetchCount + 1)
            End If

            ' Row iRow of each table maps to controls whose names end in the two-digit number iRow
            ' + 1. For example, iRow 0 maps to "01" and iRow 11 maps to "12".
            For iRow As Integer = 0 To Me._AryTNo.Count - 1

                Dim j As String = String.Format("{0:00}", iRow + 1)
                ' Column labels stay on their controls, so they are written only once, on the
                ' first fetch.
                If _fetchCount = 0 Then
                    DirectCast(Me.Detail.Controls("txtTNo" & j), DataDynamics.ActiveReports.TextBox).Text = Me._AryTNo(iRow).ToString
                    DirectCast(Me.GroupFooter2.Controls("txtTNoGF" & j), DataDynamics.ActiveReports.TextBox).Text = Me._AryTNo(iRow).ToString
                End If
                DirectCast(Me.Detail.Controls("txtTsa" & j), DataDynamics.ActiveReports.TextBox).Text = _
                 String.Format("{0,5}", Me._dtTsa2.Rows(iRow).Item(_fetchCount).ToString)
                DirectCast(Me.Detail.Controls("txtTsb" & j), DataDynamics.ActiveReports.TextBox).Text = _
                String.Format("{0,7}", Me._dtTsb2.Rows(iRow).Item(_fetchCount).ToString)
                If Convert.ToDouble(Me._dtR2.Rows(iRow).Item(_fetchCount)) = 0 Then
                    DirectCast(Me.Detail.Controls("txtR" & j), DataDynamics.ActiveReports.TextBox).Text = ""
                Else
                    DirectCast(Me.Detail.Controls("txtR" & j), DataDynamics.ActiveReports.TextBox).Text = _
                     String.Format("{0,5}", Me._dtR2.Rows(iRow).Item(_fetchCount).ToString)
                End If

                Select Case iRow
                    ' To and Dip are filled only for indices below the route table's row count.
                    ' Boxes for later entries are left untouched.
                    Case 0 To Me._dtEnsen.Rows.Count - 1
                        DirectCast(Me.Detail.Controls("txtTo" & j), DataDynamics.ActiveReports.TextBox).Text = _
                         String.Format("{0,5}", Me._dtTo2.Rows(iRow).Item(_fetchCount).ToString)
                        DirectCast(Me.Detail.Controls("txtDip" & j), DataDynamics.ActiveReports.TextBox).Text = _
                         String.Format("{0,5}", Me._dtDip2.Rows(iRow).Item(_fetchCount).ToString)

                        ' Footer maxima are read from column 0 of their tables and, like the
                        ' labels, are written once.
                        If _fetchCount = 0 Then
                            DirectCast(Me.GroupFooter2.Controls("txtDipMax" & j), DataDynamics.ActiveReports.TextBox).Text = _
                             String.Format("{0,5}", Me._dtD2M.Rows(iRow).Item(0).ToString)
                            DirectCast(Me.GroupFooter2.Controls("txtLmax" & j), DataDynamics.ActiveReports.TextBox).Text = _
                             String.Format("{0,5}", Me._dtL2M.Rows(iRow).Item(0).ToString)

                        End If

                End Select


                Me.txtJyoutaiNo1.Text = "(" & _fetchCount + 1 & ")"
                Me.txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"

            Next

            '送信方向の入力
            Select Case Me._IstInputData.J01_jyoutai
                Case ParamJyoutai.Tenkai

                    ' With direction 0, counters 0 to 20 index the position list directly. From 21
                    ' on, the index is counter - 20, so counter 25 uses index 5.
                    If Me._Houkou = 0 Then
                        Select Case _fetchCount
                            Case Is < 21
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosTT(_fetchCount)
                                Me.txtPosition2.Text = ""
                            Case Else
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosTT(_fetchCount - 20)
                        End Select
                    Else
                        ' In the other direction, counters 0 to Count - 22 use the counter as the
                        ' index. Later counters use 22 - (Count - counter). With 30 entries,
                        ' counter 9 uses 1 and counter 29 uses 21. With fewer than 22 entries,
                        ' every record takes the second branch.
                        Select Case _fetchCount
                            Case 0 To Me._AryTNo.Count - (21 + 1)
                                Me.txtPosition1.Text = ""
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosTT(_fetchCount)
                            Case Else
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosTT(21 + 1 - (Me._AryTNo.Count - _fetchCount))
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                        End Select
                    End If

                ' Uses the same index scheme with the CwPosEN list, and CwPosAllHiki as the fixed
                ' caption.
                Case ParamJyoutai.Ensen
                    If Me._Houkou = 0 Then
                        Select Case _fetchCount
                            Case Is < 21
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosEN(_fetchCount)
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllHiki
                            Case Else
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosEN(_fetchCount - 20)
                        End Select
                    Else
                        Select Case _fetchCount
                            Case 0 To Me._AryTNo.Count - (21 + 1)
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllHiki
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosEN(_fetchCount)
                            Case Else
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosEN(21 + 1 - (Me._AryTNo.Count - _fetchCount))
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                        End Select
                    End If

                ' Uses the same scheme with CwPosTK, but one caption is blanked instead. Any other
                ' state leaves both position boxes as the previous record set them.
                Case ParamJyoutai.Kaisyuu
                    If Me._Houkou = 0 Then
                        Select Case _fetchCount
                            Case Is < 21
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosTK(_fetchCount)
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                            Case Else
                                Me.txtPosition1.Text = ""
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosTK(_fetchCount - 20)
                        End Select
                    Else
                        Select Case _fetchCount
                            Case 0 To Me._AryTNo.Count - (21 + 1)
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosTK(_fetchCount)
                            Case Else
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosTK(21 + 1 - (Me._AryTNo.Count - _fetchCount))
                                Me.txtPosition2.Text = ""
                        End Select
                    End If


            End Select


        End If
        ' The counter advances on every call, including the one that ends the data.
        _fetchCount += 1
    End Sub



End Class
