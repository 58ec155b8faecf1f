' 社内ライブラリ cntHaedPanel86（設定画面用ヘッダーパネル）の代替実装（stand-in）です。
' cntHaedPanel.cntHeadPanel と同じものを別名で提供します。
Namespace cntHaedPanel86

    Public Class cntHeadPanel86
        Inherits cntHaedPanel.cntHeadPanel
    End Class

End Namespace
