'------------------------------------------------------------------------------
' 厳密に型指定されたリソース クラスです。My Project\Resources.resx の画像を名前で返します。
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("AKB48memory.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _4635012() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_4635012"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property abe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("abe"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property akimoto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("akimoto"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fujie() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fujie"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fujita_n() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fujita_n"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ichikawa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ichikawa"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iriyama() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("iriyama"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ishida_a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ishida_a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ishida_h() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ishida_h"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property itano() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("itano"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iwasa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("iwasa"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iwata() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("iwata"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property izuta() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("izuta"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kashiwagi1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kashiwagi1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property katayama() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("katayama"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kato() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kato"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kawaei() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kawaei"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kawanisi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kawanisi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kikuchi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kikuchi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kitahara() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kitahara"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kobayashi_m() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kobayashi_m"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kobayasi_k() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kobayasi_k"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kojima() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kojima"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kojima_n() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kojima_n"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property komori() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("komori"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property konno() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("konno"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kotani() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kotani"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kuramochi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kuramochi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property maeda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("maeda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property masuda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("masuda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property matubara() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("matubara"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property matui() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("matui"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property matui_s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("matui_s"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minegishi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minegishi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miyazaki() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("miyazaki"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property morikawa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("morikawa"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property muto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("muto"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nagao() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nagao"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nakamata() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nakamata"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nakamura() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nakamura"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nakata() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nakata"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nakatuka() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nakatuka"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nakaya() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nakaya"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property natori() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("natori"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nito() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nito"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nonaka() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nonaka"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property oba() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("oba"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property oshima1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("oshima1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property osima_r() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("osima_r"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property oya() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("oya"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sato_a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sato_a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sato_n() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sato_n"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sato_s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sato_s"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shimada() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shimada"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shinoda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shinoda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property simazaki() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("simazaki"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property suzuki_s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("suzuki_s"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property takahashi_j() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("takahashi_j"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property takahashi_m() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("takahashi_m"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property takeuchi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("takeuchi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tanabe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tanabe"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tano() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tano"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property uchida() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("uchida"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property umeda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("umeda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property watanabe1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("watanabe1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property watanabe_m() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("watanabe_m"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yamauchi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yamauchi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yokoyama() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yokoyama"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
