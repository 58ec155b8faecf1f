' 社内ライブラリ cntFkeyPanel86（設定画面用ファンクションキーパネル）の代替実装（stand-in）です。
' cntFkeyPanel.cntFkeyPanel と同じものを別名で提供します。
Namespace cntFkeyPanel86

    Public Class cntFkeyPanel86
        Inherits cntFkeyPanel.cntFkeyPanel
    End Class

End Namespace
