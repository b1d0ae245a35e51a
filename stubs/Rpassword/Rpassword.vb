' Stand-in for the separate password tool Rpassword.exe, which is not part of this project and
' can't be had here. It only says so and ends: it writes nothing, so Rpassword.dat and the game's
' password check stay as they are.
Module Rpassword
    Sub Main()
        MsgBox("これはパスワード設定ツール Rpassword.exe の代わりです。パスワードは設定されません。", MsgBoxStyle.OkOnly, "Rpassword")
    End Sub
End Module
