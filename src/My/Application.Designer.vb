Namespace My

    'メモ: このファイルは自動生成されます。直接変更しないでください。変更を行う場合、
    ' またはこのファイルでビルド エラーが発生した場合は、プロジェクト デザイナーに
    ' 移動し ([プロパティ] に移動するか、ソリューション エクスプローラーでプロジェクト ノードを
    ' ダブルクリックします)、[アプリケーション] タブで変更を行います。
    '
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.nazo250.main
        End Sub
    End Class
End Namespace
