' Loads the form by storing the product version in gstrVER, running label and combo setup, reading
' the screen-definition XML, then calling nine subGet…NM routines in fixed order.
Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form


    Private Sub mFrmMT0205_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' 20.Verの追加
        gstrVER = "Ver " + Me.ProductVersion


        Call sublbl_Init()                  ' ﾗﾍﾞﾙの属性（文字色・BackColor等）
        Call subcbo_Init()                  ' ｺﾝﾎﾞの属性（文字色・BackColor等）

        Call subXml_画面定義_Read()         '画面定義XMLの読み込み処理

        Call subGetTenpoNM()
        Call subGetDbnriNM()
        Call subGetBunriNM()

        Call subGetBumonNM()
        Call subGetSiireNM()
        Call subGetMakerNM()
        Call subGetClassNM()
        Call subGetTantoNM()
        Call subGetRegmfNM()

    End Sub

End Class
