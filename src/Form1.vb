''' <summary>
''' Works as a launcher for Windows tools. Most Click handlers pass one fixed file name to
''' Process.Start and return at once, without waiting for or keeping the started process. The
''' handlers share no state and need no order of calls. Each handler is wired to its control through
''' its Handles clause, so a renamed control needs that clause changed too. The exit menu item
''' closes the form, and the about menu item shows 一発ソフトについて.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Close starts the normal form-closing sequence, so FormClosing and FormClosed handlers run
    ''' before the form goes away.
    ''' </summary>
    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A bare file name such as notepad.exe is not a full path. The shell resolves it through its
    ''' search rules and the PATH directories, so this works only where the tool can be found that
    ''' way.
    ''' </summary>
    Private Sub メモ帳_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles メモ帳.Click
        Process.Start("notepad.exe")
    End Sub

    Private Sub レジストリ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles レジストリ.Click
        ' MsgBox is modal and blocks this handler. The registry editor therefore starts only after
        ' the user closes the warning dialog.
        MsgBox("変更にはご注意ください")
        Process.Start("regedit.exe")
    End Sub

    Private Sub エクスプローラー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles エクスプローラー.Click
        Process.Start("explorer.exe")
    End Sub

    Private Sub ネットワーク診断ツール_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ネットワーク診断ツール.Click
        ' This is the only launch given an absolute path. It runs only if the file exists at
        ' exactly that location, and no search path helps.
        Process.Start("C:\WINDOWS\network diagnostic\xpnetdiag.exe")
    End Sub

    Private Sub システム構成ユーティリティー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles システム構成ユーティリティー.Click
        Process.Start("msconfig.exe")
    End Sub

    Private Sub DirectX診断ツール_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirectX診断ツール.Click
        Process.Start("dxdiag.exe")
    End Sub

    Private Sub WindowsMessenger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsMessenger.Click
        Process.Start("msmsgs.exe")
    End Sub

    Private Sub ユーザー補助の設定ウィザード_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ユーザー補助の設定ウィザード.Click
        Process.Start("accwiz.exe")
    End Sub

    Private Sub ディスククリーンアップ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ディスククリーンアップ.Click
        Process.Start("cleanmgr.exe")
    End Sub

    ''' <summary>
    ''' Every handler like this one returns a Process object from Process.Start and drops it. If the
    ''' file cannot be found or started, the exception from Process.Start is not caught here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Process.Start("cliconfg.exe")
    End Sub

    Private Sub クリップブック_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles クリップブック.Click
        Process.Start("clipbrd.exe")
    End Sub

    Private Sub ネットミーティング_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ネットミーティング.Click
        Process.Start("conf.exe")
    End Sub

    ''' <summary>
    ''' The name shown on the control and the file it starts need not match. Check the string itself
    ''' before relying on the control's label.
    ''' </summary>
    Private Sub IME_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IME.Click
        Process.Start("cplexe.exe")
    End Sub
    Private Sub コンポーネントサービス_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コンポーネントサービス.Click
        Process.Start("dcomcnfg.exe")
    End Sub

    Private Sub DDE共有_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DDE共有.Click
        Process.Start("ddeshare.exe")
    End Sub

    Private Sub ダイヤラ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ダイヤラ.Click
        Process.Start("dialer.exe")
    End Sub

    Private Sub 外字エディッタ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 外字エディッタ.Click
        Process.Start("eudcedit.exe")
    End Sub

    Private Sub Bluetoothファイル転送ウィザード_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bluetoothファイル転送ウィザード.Click
        Process.Start("fsquirt.exe")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Process.Start("fxscover.exe")
    End Sub

    Private Sub 新しい接続ウィザード_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新しい接続ウィザード.Click
        Process.Start("icwconn1.exe")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Process.Start("iexplore.exe")
    End Sub

    ''' <summary>
    ''' A .scr name is not an executable extension. It is passed to the shell, which runs it through
    ''' the handler registered for that file type.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Process.Start("logon.scr")
    End Sub

    Private Sub 拡大鏡_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 拡大鏡.Click
        Process.Start("magnify.exe")
    End Sub

    Private Sub ファイルと設定の転送ウィザード_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ファイルと設定の転送ウィザード.Click
        Process.Start("migwiz.exe")
    End Sub

    Private Sub コンソール_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コンソール.Click
        Process.Start("mmc.exe")
    End Sub

    Private Sub 同期させる項目_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 同期させる項目.Click
        Process.Start("mobsync.exe")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Process.Start("moviemk.exe")
    End Sub

    Private Sub OutlookExpress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutlookExpress.Click
        Process.Start("msimn.exe")
    End Sub

    Private Sub ナレーター_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ナレーター.Click
        Process.Start("narrator.exe")
    End Sub

    Private Sub バックアップまたは復元ウィザード_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バックアップまたは復元ウィザード.Click
        Process.Start("ntbackup.exe")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Process.Start("odbcad32.exe")
    End Sub

    Private Sub スクリーンキーボード_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles スクリーンキーボード.Click
        Process.Start("osk.exe")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Process.Start("rtcshare.exe")
    End Sub

    ''' <summary>
    ''' This menu handler starts no external process. It only calls Show on 一発ソフトについて, which is
    ''' defined elsewhere in this program.
    ''' </summary>
    Private Sub 一発ソフトについてToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 一発ソフトについてToolStripMenuItem.Click
        一発ソフトについて.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Process.Start("mspaint.exe")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Process.Start("perfmon.exe")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Process.Start("pinball.exe")
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Process.Start("shrpubw.exe")
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Process.Start("sigverif.exe")
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Process.Start("sndrec32.exe")
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Process.Start("spider.exe")
    End Sub

    ''' <summary>
    ''' Like the other bare names, this runs only if the file is on the search path or registered
    ''' with the shell; otherwise Process.Start throws.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Process.Start("tcptest.exe")
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Process.Start("taskmgr.exe")
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Process.Start("wabmig.exe")
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Process.Start("wab.exe")
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Process.Start("wordpad.exe")
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Process.Start("charmap.exe")
    End Sub

    ''' <summary>
    ''' A .msc file is a console document, not a program. The shell opens it with its registered
    ''' host, so this depends on the file association rather than on a direct executable.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Process.Start("compmgmt.msc")
    End Sub

    ''' <summary>
    ''' control.exe is launched with no arguments, so the target opens to its default view rather
    ''' than a specific page.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Process.Start("control.exe")
    End Sub

    ''' <summary>
    ''' Like the handler above, this opens a .msc console document through the shell's file
    ''' association, not an executable.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Process.Start("dfrg.msc")
    End Sub

    ''' <summary>
    ''' This handler's body is empty, so clicking システム系 starts no process and changes no state.
    ''' </summary>
    Private Sub システム系_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles システム系.Click

    End Sub

End Class
