Namespace My.Resources

    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MyResources

        Private resMgr As Global.System.Resources.ResourceManager

        Private resCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resMgr, Nothing) Then
                    resMgr = New Global.System.Resources.ResourceManager("WindowsApplication1.MyResources", GetType(MyResources).Assembly)
                End If
                Return resMgr
            End Get
        End Property

        '''<summary>
        '''  このリソース クラスを使用して、すべての検索リソースに対し、
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resCulture
            End Get
            Set(value As Global.System.Globalization.CultureInfo)
                resCulture = value
            End Set
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Public ReadOnly Property Postcard() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Postcard", resCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
