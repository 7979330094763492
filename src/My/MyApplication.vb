' Handles a second launch by leaving the first instance running and showing a notice.
Namespace My
    Partial Friend Class MyApplication

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            ' The Japanese text points users to the tray icon.
            MessageBox.Show("すでに起動しています。右下のタスクトレイの紙飛行機アイコンからアクセスしてください。又、使用方法は、[スタート]-[ToDoMail Utility]-[はじめにお読み下さい]を参照してください。")
        End Sub
    End Class
End Namespace
