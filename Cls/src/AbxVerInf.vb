' Shows an about box with shared icon and image, and the product name and version read from the
' entry assembly's attributes, or from this assembly when there is no entry assembly.
Imports System.Reflection

''' <summary>
''' バージョン情報画面
''' </summary>
''' <remarks>製品名とバージョンは起動したプログラム(エントリアセンブリ)の属性から表示する。</remarks>
Public Class AbxVerInf

#Region "コンストラクタ"
    ''' <summary>コンストラクタ</summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Icon = ClsMy.MyIcon
        picVer.Image = ClsMy.MyVerGif

        '製品名とバージョン
        Dim asm As Assembly = Assembly.GetEntryAssembly()
        ' GetEntryAssembly can return Nothing, for example when called from unmanaged code.
        If asm Is Nothing Then asm = Assembly.GetExecutingAssembly()
        Dim product As AssemblyProductAttribute = CType(Attribute.GetCustomAttribute(asm, GetType(AssemblyProductAttribute)), AssemblyProductAttribute)
        ' Without a product attribute the label keeps its designer text, which the window title
        ' then uses.
        If product IsNot Nothing Then lblProduct.Text = product.Product
        lblVersion.Text = "Version " & asm.GetName().Version.ToString()
        Me.Text = lblProduct.Text & " のバージョン情報"
    End Sub
#End Region

End Class
