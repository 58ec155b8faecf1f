' レポートエンジン DataDynamics.ActiveReports（帳票の基底クラス、文書、プレビュー Viewer とツールバー、
' PDF 出力）の代替実装（stand-in）です。mFrmRptPrint と RptMT0205_Out が使うメンバーだけを持ちます。
Namespace DataDynamics.ActiveReports

    ''' <summary>帳票の基底クラス</summary>
    Public Class ActiveReport
        Public ReadOnly Property Document As New Document.Document

        Public Sub Run()
            Run(False)
        End Sub

        Public Overridable Sub Run(ByVal syncDocument As Boolean)
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Document

    Public Class PagesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
    End Class

    ''' <summary>帳票の文書（ページの集まり）</summary>
    Public Class Document
        Public ReadOnly Property Pages As New PagesCollection
        Public ReadOnly Property Printer As New System.Drawing.Printing.PrintDocument

        Public Function Print(ByVal showPrintDialog As Boolean, ByVal showPrintProgressDialog As Boolean, ByVal usePrintingThread As Boolean) As Boolean
            Return False
        End Function
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Viewer

    Public Enum ViewType
        Normal
    End Enum

    Public Class ReportViewer
        Public Property Zoom As Single = 1.0!
        Public Property CurrentPage As Integer
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType
    End Class

    Public Class TableOfContents
        Public Property Text As String
        Public Property Width As Integer
    End Class

    ''' <summary>プレビュー画面</summary>
    Public Class Viewer
        Inherits System.Windows.Forms.UserControl

        Public Event ToolClick(ByVal sender As Object, ByVal e As Toolbar.ToolClickEventArgs)

        Public Property Document As DataDynamics.ActiveReports.Document.Document
        Public ReadOnly Property ReportViewer As New ReportViewer
        Public ReadOnly Property TableOfContents As New TableOfContents
        Public ReadOnly Property Toolbar As New Toolbar.Toolbar
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Toolbar

    Public Enum ButtonStyle
        PushButton
        Button
    End Enum

    Public Class Tool
        Public Property Id As Integer
        Public Property Caption As String
        Public Property ToolTip As String
    End Class

    Public Class Button
        Inherits Tool
        Public Property ImageIndex As Integer
        Public Property ButtonStyle As ButtonStyle
    End Class

    Public Class ToolsCollection
        Inherits System.Collections.ObjectModel.Collection(Of Tool)
    End Class

    Public Class Toolbar
        Public Property Font As Font
        Public ReadOnly Property Tools As New ToolsCollection
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Tool As Tool
        Public Sub New(ByVal objTool As Tool)
            Tool = objTool
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Export.Pdf

    <Flags>
    Public Enum PdfPermissions
        None = 0
    End Enum

    Public Class PdfSecurity
        Public Property Permissions As PdfPermissions
    End Class

    ''' <summary>PDF 出力</summary>
    Public Class PdfExport
        Public ReadOnly Property Security As New PdfSecurity

        Public Sub Export(ByVal document As DataDynamics.ActiveReports.Document.Document, ByVal filePath As String)
        End Sub
    End Class

End Namespace
