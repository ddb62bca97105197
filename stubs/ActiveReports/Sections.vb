' ActiveReports 3 の代替: 帳票のセクション (Section, PageHeader, Detail, PageFooter, GroupHeader, GroupFooter) と部品の集まりの代わり。
Imports System.Linq
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    ''' <summary>グループヘッダの繰り返し (OnPage = 各ページの先頭に再印刷)</summary>
    Public Enum RepeatStyle
        None = 0
        OnPage = 1
    End Enum

    ''' <summary>
    ''' セクションの部品の集まり (名前で引ける)
    ''' </summary>
    Public Class ControlCollection
        Implements IEnumerable(Of ARControl)

        Private ReadOnly _list As New List(Of ARControl)

        Public Sub AddRange(ByVal controls As ARControl())
            _list.AddRange(controls)
        End Sub

        ''' <summary>名前の部品 (なければ Nothing)</summary>
        Default Public ReadOnly Property Item(ByVal name As String) As ARControl
            Get
                Return _list.Find(Function(c) c.Name = name)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of ARControl) Implements IEnumerable(Of ARControl).GetEnumerator
            Return _list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

    ''' <summary>
    ''' セクション (帯) の基底。高さはインチ。
    ''' </summary>
    Public MustInherit Class Section
        Public ReadOnly Property Controls As New ControlCollection
        Public Property Height As Single
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
        Public Property ColumnSpacing As Single

        ''' <summary>
        ''' 今の部品の値で帯を写し取る (非表示なら Nothing)。副帳票が伸びた分だけその下の部品を下げて帯も伸び、
        ''' CanShrink なら中身の下端まで縮む。描く順は部品の並びのまま。
        ''' </summary>
        Friend Function Shoot(ByVal normalCss As String) As BandShot
            If Not Visible Then Return Nothing
            Dim shot As New BandShot
            Dim parts As New Dictionary(Of ARControl, List(Of PageItem))
            '伸びた副帳票の元の下端と、そこより下の部品を下げる量
            Dim grown As New List(Of KeyValuePair(Of Single, Single))
            Dim bottom As Single = 0, maxShift As Single = 0
            For Each c As ARControl In Controls.Where(Function(x) x.Visible).OrderBy(Function(x) x.Top)
                Dim shift As Single = 0
                For Each g As KeyValuePair(Of Single, Single) In grown
                    If g.Key <= c.Top + 0.001! Then shift = Math.Max(shift, g.Value)
                Next
                parts(c) = New List(Of PageItem)
                Dim b As Single = c.Snap(parts(c), 0, shift, normalCss)
                Dim grow As Single = If(TypeOf c Is SubReport, Math.Max(0, b - c.Top - c.Height), 0)
                If grow > 0 Then grown.Add(New KeyValuePair(Of Single, Single)(c.Top + c.Height, shift + grow))
                bottom = Math.Max(bottom, shift + b)
                maxShift = Math.Max(maxShift, shift + grow)
            Next
            For Each c As ARControl In Controls
                If parts.ContainsKey(c) Then shot.Items.AddRange(parts(c))
            Next
            shot.Height = If(CanShrink, bottom, Math.Max(Height + maxShift, bottom))
            If TypeOf Me Is GroupHeader Then shot.Repeat = DirectCast(Me, GroupHeader).RepeatStyle = RepeatStyle.OnPage
            Return shot
        End Function
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section
        Public Property RepeatStyle As RepeatStyle = RepeatStyle.None
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    ''' <summary>
    ''' 帳票のセクションの並び
    ''' </summary>
    Public Class SectionCollection
        Implements IEnumerable(Of Section)

        Private ReadOnly _list As New List(Of Section)

        Public Sub Add(ByVal section As Section)
            _list.Add(section)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of Section) Implements IEnumerable(Of Section).GetEnumerator
            Return _list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

End Namespace
