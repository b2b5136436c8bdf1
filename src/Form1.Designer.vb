<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.システム系 = New System.Windows.Forms.TabPage
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.バックアップまたは復元ウィザード = New System.Windows.Forms.Button
        Me.コンソール = New System.Windows.Forms.Button
        Me.ファイルと設定の転送ウィザード = New System.Windows.Forms.Button
        Me.新しい接続ウィザード = New System.Windows.Forms.Button
        Me.Bluetoothファイル転送ウィザード = New System.Windows.Forms.Button
        Me.コンポーネントサービス = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ディスククリーンアップ = New System.Windows.Forms.Button
        Me.ユーザー補助の設定ウィザード = New System.Windows.Forms.Button
        Me.DirectX診断ツール = New System.Windows.Forms.Button
        Me.システム構成ユーティリティー = New System.Windows.Forms.Button
        Me.ネットワーク診断ツール = New System.Windows.Forms.Button
        Me.エクスプローラー = New System.Windows.Forms.Button
        Me.レジストリ = New System.Windows.Forms.Button
        Me.システム系2 = New System.Windows.Forms.TabPage
        Me.Button23 = New System.Windows.Forms.Button
        Me.システム系3 = New System.Windows.Forms.TabPage
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.スクリーンキーボード = New System.Windows.Forms.Button
        Me.ナレーター = New System.Windows.Forms.Button
        Me.同期させる項目 = New System.Windows.Forms.Button
        Me.拡大鏡 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.外字エディッタ = New System.Windows.Forms.Button
        Me.ダイヤラ = New System.Windows.Forms.Button
        Me.DDE共有 = New System.Windows.Forms.Button
        Me.IME = New System.Windows.Forms.Button
        Me.ネットミーティング = New System.Windows.Forms.Button
        Me.クリップブック = New System.Windows.Forms.Button
        Me.WindowsMessenger = New System.Windows.Forms.Button
        Me.メモ帳 = New System.Windows.Forms.Button
        Me.遊び系 = New System.Windows.Forms.TabPage
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.OutlookExpress = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ゲーム = New System.Windows.Forms.TabPage
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.一発ソフトについてToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TabControl1.SuspendLayout()
        Me.システム系.SuspendLayout()
        Me.システム系2.SuspendLayout()
        Me.システム系3.SuspendLayout()
        Me.遊び系.SuspendLayout()
        Me.ゲーム.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.システム系)
        Me.TabControl1.Controls.Add(Me.システム系2)
        Me.TabControl1.Controls.Add(Me.システム系3)
        Me.TabControl1.Controls.Add(Me.遊び系)
        Me.TabControl1.Controls.Add(Me.ゲーム)
        Me.TabControl1.Location = New System.Drawing.Point(1, 65)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(484, 350)
        Me.TabControl1.TabIndex = 0
        '
        'システム系
        '
        Me.システム系.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.システム系.Controls.Add(Me.Button22)
        Me.システム系.Controls.Add(Me.Button17)
        Me.システム系.Controls.Add(Me.Button13)
        Me.システム系.Controls.Add(Me.Button12)
        Me.システム系.Controls.Add(Me.Button11)
        Me.システム系.Controls.Add(Me.Button9)
        Me.システム系.Controls.Add(Me.Button5)
        Me.システム系.Controls.Add(Me.バックアップまたは復元ウィザード)
        Me.システム系.Controls.Add(Me.コンソール)
        Me.システム系.Controls.Add(Me.ファイルと設定の転送ウィザード)
        Me.システム系.Controls.Add(Me.新しい接続ウィザード)
        Me.システム系.Controls.Add(Me.Bluetoothファイル転送ウィザード)
        Me.システム系.Controls.Add(Me.コンポーネントサービス)
        Me.システム系.Controls.Add(Me.Button1)
        Me.システム系.Controls.Add(Me.ディスククリーンアップ)
        Me.システム系.Controls.Add(Me.ユーザー補助の設定ウィザード)
        Me.システム系.Controls.Add(Me.DirectX診断ツール)
        Me.システム系.Controls.Add(Me.システム構成ユーティリティー)
        Me.システム系.Controls.Add(Me.ネットワーク診断ツール)
        Me.システム系.Controls.Add(Me.エクスプローラー)
        Me.システム系.Controls.Add(Me.レジストリ)
        Me.システム系.Location = New System.Drawing.Point(4, 21)
        Me.システム系.Name = "システム系"
        Me.システム系.Padding = New System.Windows.Forms.Padding(3)
        Me.システム系.Size = New System.Drawing.Size(476, 325)
        Me.システム系.TabIndex = 0
        Me.システム系.Text = "システム系"
        Me.システム系.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(113, 294)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(145, 30)
        Me.Button22.TabIndex = 22
        Me.Button22.Text = "コンピュータの管理"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(113, 258)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(145, 30)
        Me.Button17.TabIndex = 21
        Me.Button17.Text = "タスクマネージャ"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(113, 222)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(145, 30)
        Me.Button13.TabIndex = 20
        Me.Button13.Text = "ファイル署名の確認"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(264, 294)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(186, 30)
        Me.Button12.TabIndex = 19
        Me.Button12.Text = "コントロールパネル"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(94, 186)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(164, 30)
        Me.Button11.TabIndex = 18
        Me.Button11.Text = "共有フォルダの作成セッション"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(113, 150)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(145, 30)
        Me.Button9.TabIndex = 17
        Me.Button9.Text = "パフォーマンス"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(264, 258)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(186, 30)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "ODBCアドミニストレーター"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'バックアップまたは復元ウィザード
        '
        Me.バックアップまたは復元ウィザード.Location = New System.Drawing.Point(264, 222)
        Me.バックアップまたは復元ウィザード.Name = "バックアップまたは復元ウィザード"
        Me.バックアップまたは復元ウィザード.Size = New System.Drawing.Size(186, 30)
        Me.バックアップまたは復元ウィザード.TabIndex = 15
        Me.バックアップまたは復元ウィザード.Text = "バックアップまたは復元ウィザード"
        Me.バックアップまたは復元ウィザード.UseVisualStyleBackColor = True
        '
        'コンソール
        '
        Me.コンソール.Location = New System.Drawing.Point(7, 78)
        Me.コンソール.Name = "コンソール"
        Me.コンソール.Size = New System.Drawing.Size(100, 30)
        Me.コンソール.TabIndex = 13
        Me.コンソール.Text = "コンソール"
        Me.コンソール.UseVisualStyleBackColor = True
        '
        'ファイルと設定の転送ウィザード
        '
        Me.ファイルと設定の転送ウィザード.Location = New System.Drawing.Point(264, 186)
        Me.ファイルと設定の転送ウィザード.Name = "ファイルと設定の転送ウィザード"
        Me.ファイルと設定の転送ウィザード.Size = New System.Drawing.Size(186, 30)
        Me.ファイルと設定の転送ウィザード.TabIndex = 12
        Me.ファイルと設定の転送ウィザード.Text = "ファイルと設定の転送ウィザード"
        Me.ファイルと設定の転送ウィザード.UseVisualStyleBackColor = True
        '
        '新しい接続ウィザード
        '
        Me.新しい接続ウィザード.Location = New System.Drawing.Point(264, 150)
        Me.新しい接続ウィザード.Name = "新しい接続ウィザード"
        Me.新しい接続ウィザード.Size = New System.Drawing.Size(186, 30)
        Me.新しい接続ウィザード.TabIndex = 11
        Me.新しい接続ウィザード.Text = "新しい接続ウィザード"
        Me.新しい接続ウィザード.UseVisualStyleBackColor = True
        '
        'Bluetoothファイル転送ウィザード
        '
        Me.Bluetoothファイル転送ウィザード.Location = New System.Drawing.Point(264, 114)
        Me.Bluetoothファイル転送ウィザード.Name = "Bluetoothファイル転送ウィザード"
        Me.Bluetoothファイル転送ウィザード.Size = New System.Drawing.Size(186, 30)
        Me.Bluetoothファイル転送ウィザード.TabIndex = 10
        Me.Bluetoothファイル転送ウィザード.Text = "Bluetoothファイル転送ウィザード"
        Me.Bluetoothファイル転送ウィザード.UseVisualStyleBackColor = True
        '
        'コンポーネントサービス
        '
        Me.コンポーネントサービス.Location = New System.Drawing.Point(113, 114)
        Me.コンポーネントサービス.Name = "コンポーネントサービス"
        Me.コンポーネントサービス.Size = New System.Drawing.Size(145, 30)
        Me.コンポーネントサービス.TabIndex = 9
        Me.コンポーネントサービス.Text = "コンポーネントサービス"
        Me.コンポーネントサービス.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(264, 78)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(186, 30)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "SQL クライアント設定ユーティリティー"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ディスククリーンアップ
        '
        Me.ディスククリーンアップ.Location = New System.Drawing.Point(264, 42)
        Me.ディスククリーンアップ.Name = "ディスククリーンアップ"
        Me.ディスククリーンアップ.Size = New System.Drawing.Size(186, 30)
        Me.ディスククリーンアップ.TabIndex = 7
        Me.ディスククリーンアップ.Text = "ディスククリーンアップ"
        Me.ディスククリーンアップ.UseVisualStyleBackColor = True
        '
        'ユーザー補助の設定ウィザード
        '
        Me.ユーザー補助の設定ウィザード.Location = New System.Drawing.Point(264, 6)
        Me.ユーザー補助の設定ウィザード.Name = "ユーザー補助の設定ウィザード"
        Me.ユーザー補助の設定ウィザード.Size = New System.Drawing.Size(186, 30)
        Me.ユーザー補助の設定ウィザード.TabIndex = 6
        Me.ユーザー補助の設定ウィザード.Text = "ユーザー補助の設定ウィザード"
        Me.ユーザー補助の設定ウィザード.UseVisualStyleBackColor = True
        '
        'DirectX診断ツール
        '
        Me.DirectX診断ツール.Location = New System.Drawing.Point(113, 78)
        Me.DirectX診断ツール.Name = "DirectX診断ツール"
        Me.DirectX診断ツール.Size = New System.Drawing.Size(145, 30)
        Me.DirectX診断ツール.TabIndex = 5
        Me.DirectX診断ツール.Text = "DirectX診断ツール"
        Me.DirectX診断ツール.UseVisualStyleBackColor = True
        '
        'システム構成ユーティリティー
        '
        Me.システム構成ユーティリティー.Location = New System.Drawing.Point(113, 42)
        Me.システム構成ユーティリティー.Name = "システム構成ユーティリティー"
        Me.システム構成ユーティリティー.Size = New System.Drawing.Size(145, 30)
        Me.システム構成ユーティリティー.TabIndex = 4
        Me.システム構成ユーティリティー.Text = "システム構成ユーティリティー"
        Me.システム構成ユーティリティー.UseVisualStyleBackColor = True
        '
        'ネットワーク診断ツール
        '
        Me.ネットワーク診断ツール.Location = New System.Drawing.Point(113, 6)
        Me.ネットワーク診断ツール.Name = "ネットワーク診断ツール"
        Me.ネットワーク診断ツール.Size = New System.Drawing.Size(145, 30)
        Me.ネットワーク診断ツール.TabIndex = 3
        Me.ネットワーク診断ツール.Text = "ネットワーク診断ツール"
        Me.ネットワーク診断ツール.UseVisualStyleBackColor = True
        '
        'エクスプローラー
        '
        Me.エクスプローラー.Location = New System.Drawing.Point(7, 42)
        Me.エクスプローラー.Name = "エクスプローラー"
        Me.エクスプローラー.Size = New System.Drawing.Size(100, 30)
        Me.エクスプローラー.TabIndex = 2
        Me.エクスプローラー.Text = "エクスプロラー"
        Me.エクスプローラー.UseVisualStyleBackColor = True
        '
        'レジストリ
        '
        Me.レジストリ.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.レジストリ.Location = New System.Drawing.Point(7, 6)
        Me.レジストリ.Name = "レジストリ"
        Me.レジストリ.Size = New System.Drawing.Size(100, 30)
        Me.レジストリ.TabIndex = 1
        Me.レジストリ.Text = "レジストリ"
        Me.レジストリ.UseVisualStyleBackColor = False
        '
        'システム系2
        '
        Me.システム系2.Controls.Add(Me.Button23)
        Me.システム系2.Location = New System.Drawing.Point(4, 21)
        Me.システム系2.Name = "システム系2"
        Me.システム系2.Size = New System.Drawing.Size(476, 325)
        Me.システム系2.TabIndex = 4
        Me.システム系2.Text = "システム系2"
        Me.システム系2.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(7, 13)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(145, 30)
        Me.Button23.TabIndex = 4
        Me.Button23.Text = "デフラグツール"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'システム系3
        '
        Me.システム系3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.システム系3.Controls.Add(Me.Button21)
        Me.システム系3.Controls.Add(Me.Button20)
        Me.システム系3.Controls.Add(Me.Button16)
        Me.システム系3.Controls.Add(Me.Button7)
        Me.システム系3.Controls.Add(Me.スクリーンキーボード)
        Me.システム系3.Controls.Add(Me.ナレーター)
        Me.システム系3.Controls.Add(Me.同期させる項目)
        Me.システム系3.Controls.Add(Me.拡大鏡)
        Me.システム系3.Controls.Add(Me.Button2)
        Me.システム系3.Controls.Add(Me.外字エディッタ)
        Me.システム系3.Controls.Add(Me.ダイヤラ)
        Me.システム系3.Controls.Add(Me.DDE共有)
        Me.システム系3.Controls.Add(Me.IME)
        Me.システム系3.Controls.Add(Me.ネットミーティング)
        Me.システム系3.Controls.Add(Me.クリップブック)
        Me.システム系3.Controls.Add(Me.WindowsMessenger)
        Me.システム系3.Controls.Add(Me.メモ帳)
        Me.システム系3.Location = New System.Drawing.Point(4, 21)
        Me.システム系3.Name = "システム系3"
        Me.システム系3.Padding = New System.Windows.Forms.Padding(3)
        Me.システム系3.Size = New System.Drawing.Size(476, 325)
        Me.システム系3.TabIndex = 1
        Me.システム系3.Text = "システム系3"
        Me.システム系3.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(113, 258)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(121, 30)
        Me.Button21.TabIndex = 18
        Me.Button21.Text = "文字コード表"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(7, 186)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(100, 30)
        Me.Button20.TabIndex = 17
        Me.Button20.Text = "ワードパッド"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(240, 78)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(186, 30)
        Me.Button16.TabIndex = 16
        Me.Button16.Text = "TCP/IP Test"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(113, 222)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(121, 30)
        Me.Button7.TabIndex = 15
        Me.Button7.Text = "共有セッション"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'スクリーンキーボード
        '
        Me.スクリーンキーボード.Location = New System.Drawing.Point(240, 42)
        Me.スクリーンキーボード.Name = "スクリーンキーボード"
        Me.スクリーンキーボード.Size = New System.Drawing.Size(186, 30)
        Me.スクリーンキーボード.TabIndex = 14
        Me.スクリーンキーボード.Text = "スクリーンキーボード"
        Me.スクリーンキーボード.UseVisualStyleBackColor = True
        '
        'ナレーター
        '
        Me.ナレーター.Location = New System.Drawing.Point(113, 186)
        Me.ナレーター.Name = "ナレーター"
        Me.ナレーター.Size = New System.Drawing.Size(121, 30)
        Me.ナレーター.TabIndex = 13
        Me.ナレーター.Text = "ナレーター"
        Me.ナレーター.UseVisualStyleBackColor = True
        '
        '同期させる項目
        '
        Me.同期させる項目.Location = New System.Drawing.Point(113, 150)
        Me.同期させる項目.Name = "同期させる項目"
        Me.同期させる項目.Size = New System.Drawing.Size(121, 30)
        Me.同期させる項目.TabIndex = 12
        Me.同期させる項目.Text = "同期させる項目"
        Me.同期させる項目.UseVisualStyleBackColor = True
        '
        '拡大鏡
        '
        Me.拡大鏡.Location = New System.Drawing.Point(113, 114)
        Me.拡大鏡.Name = "拡大鏡"
        Me.拡大鏡.Size = New System.Drawing.Size(121, 30)
        Me.拡大鏡.TabIndex = 10
        Me.拡大鏡.Text = "拡大鏡"
        Me.拡大鏡.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(240, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(186, 30)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "FAX送付状エディッタ"
        Me.Button2.UseVisualStyleBackColor = True
        '
        '外字エディッタ
        '
        Me.外字エディッタ.Location = New System.Drawing.Point(113, 78)
        Me.外字エディッタ.Name = "外字エディッタ"
        Me.外字エディッタ.Size = New System.Drawing.Size(121, 30)
        Me.外字エディッタ.TabIndex = 8
        Me.外字エディッタ.Text = "外字エディッタ"
        Me.外字エディッタ.UseVisualStyleBackColor = True
        '
        'ダイヤラ
        '
        Me.ダイヤラ.Location = New System.Drawing.Point(7, 150)
        Me.ダイヤラ.Name = "ダイヤラ"
        Me.ダイヤラ.Size = New System.Drawing.Size(100, 30)
        Me.ダイヤラ.TabIndex = 7
        Me.ダイヤラ.Text = "ダイヤラ"
        Me.ダイヤラ.UseVisualStyleBackColor = True
        '
        'DDE共有
        '
        Me.DDE共有.Location = New System.Drawing.Point(7, 114)
        Me.DDE共有.Name = "DDE共有"
        Me.DDE共有.Size = New System.Drawing.Size(100, 30)
        Me.DDE共有.TabIndex = 6
        Me.DDE共有.Text = "DDE 共有"
        Me.DDE共有.UseVisualStyleBackColor = True
        '
        'IME
        '
        Me.IME.Location = New System.Drawing.Point(113, 42)
        Me.IME.Name = "IME"
        Me.IME.Size = New System.Drawing.Size(121, 30)
        Me.IME.TabIndex = 5
        Me.IME.Text = "IME 詳細プロパティ"
        Me.IME.UseVisualStyleBackColor = True
        '
        'ネットミーティング
        '
        Me.ネットミーティング.Location = New System.Drawing.Point(7, 78)
        Me.ネットミーティング.Name = "ネットミーティング"
        Me.ネットミーティング.Size = New System.Drawing.Size(100, 30)
        Me.ネットミーティング.TabIndex = 4
        Me.ネットミーティング.Text = "ネットミーティング"
        Me.ネットミーティング.UseVisualStyleBackColor = True
        '
        'クリップブック
        '
        Me.クリップブック.Location = New System.Drawing.Point(7, 42)
        Me.クリップブック.Name = "クリップブック"
        Me.クリップブック.Size = New System.Drawing.Size(100, 30)
        Me.クリップブック.TabIndex = 3
        Me.クリップブック.Text = "クリップブック"
        Me.クリップブック.UseVisualStyleBackColor = True
        '
        'WindowsMessenger
        '
        Me.WindowsMessenger.Location = New System.Drawing.Point(113, 6)
        Me.WindowsMessenger.Name = "WindowsMessenger"
        Me.WindowsMessenger.Size = New System.Drawing.Size(121, 30)
        Me.WindowsMessenger.TabIndex = 2
        Me.WindowsMessenger.Text = "Windows Messenger"
        Me.WindowsMessenger.UseVisualStyleBackColor = True
        '
        'メモ帳
        '
        Me.メモ帳.Location = New System.Drawing.Point(7, 6)
        Me.メモ帳.Name = "メモ帳"
        Me.メモ帳.Size = New System.Drawing.Size(100, 30)
        Me.メモ帳.TabIndex = 1
        Me.メモ帳.Text = "メモ帳"
        Me.メモ帳.UseVisualStyleBackColor = True
        '
        '遊び系
        '
        Me.遊び系.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.遊び系.Controls.Add(Me.Button19)
        Me.遊び系.Controls.Add(Me.Button18)
        Me.遊び系.Controls.Add(Me.Button14)
        Me.遊び系.Controls.Add(Me.Button8)
        Me.遊び系.Controls.Add(Me.OutlookExpress)
        Me.遊び系.Controls.Add(Me.Button6)
        Me.遊び系.Controls.Add(Me.Button4)
        Me.遊び系.Controls.Add(Me.Button3)
        Me.遊び系.Location = New System.Drawing.Point(4, 21)
        Me.遊び系.Name = "遊び系"
        Me.遊び系.Padding = New System.Windows.Forms.Padding(3)
        Me.遊び系.Size = New System.Drawing.Size(476, 325)
        Me.遊び系.TabIndex = 2
        Me.遊び系.Text = "遊び系"
        Me.遊び系.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(141, 41)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(138, 29)
        Me.Button19.TabIndex = 7
        Me.Button19.Text = "アドレス帳"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(285, 76)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(185, 29)
        Me.Button18.TabIndex = 6
        Me.Button18.Text = "アドレス帳　インポートツール"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(7, 76)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(128, 29)
        Me.Button14.TabIndex = 5
        Me.Button14.Text = "サウンドレコーダー"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(7, 41)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(128, 29)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "ペイント"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'OutlookExpress
        '
        Me.OutlookExpress.Location = New System.Drawing.Point(285, 41)
        Me.OutlookExpress.Name = "OutlookExpress"
        Me.OutlookExpress.Size = New System.Drawing.Size(185, 29)
        Me.OutlookExpress.TabIndex = 3
        Me.OutlookExpress.Text = "Outlook Express"
        Me.OutlookExpress.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(285, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(185, 29)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Windows Movie Maker"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(141, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(138, 29)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Winロゴスクリーンセーバー"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(7, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 29)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Internet Explorer6"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ゲーム
        '
        Me.ゲーム.Controls.Add(Me.Button15)
        Me.ゲーム.Controls.Add(Me.Button10)
        Me.ゲーム.Location = New System.Drawing.Point(4, 21)
        Me.ゲーム.Name = "ゲーム"
        Me.ゲーム.Size = New System.Drawing.Size(476, 325)
        Me.ゲーム.TabIndex = 3
        Me.ゲーム.Text = "ゲーム"
        Me.ゲーム.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(3, 48)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(145, 30)
        Me.Button15.TabIndex = 19
        Me.Button15.Text = "スパイダソリティア"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(3, 12)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(145, 30)
        Me.Button10.TabIndex = 18
        Me.Button10.Text = "ピンボール"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報ToolStripMenuItem, Me.ファイルToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(481, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.一発ソフトについてToolStripMenuItem})
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報"
        '
        '一発ソフトについてToolStripMenuItem
        '
        Me.一発ソフトについてToolStripMenuItem.Image = CType(resources.GetObject("一発ソフトについてToolStripMenuItem.Image"), System.Drawing.Image)
        Me.一発ソフトについてToolStripMenuItem.Name = "一発ソフトについてToolStripMenuItem"
        Me.一発ソフトについてToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.一発ソフトについてToolStripMenuItem.Text = "一発ソフトについて"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.終了ToolStripMenuItem, Me.ToolStripSeparator1})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.ファイルToolStripMenuItem.Text = "ファイル"
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(91, 6)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(5, 27)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 19)
        Me.DateTimePicker1.TabIndex = 17
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(481, 412)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "一発Ver.3+"
        Me.TabControl1.ResumeLayout(False)
        Me.システム系.ResumeLayout(False)
        Me.システム系2.ResumeLayout(False)
        Me.システム系3.ResumeLayout(False)
        Me.遊び系.ResumeLayout(False)
        Me.ゲーム.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents システム系 As System.Windows.Forms.TabPage
    Friend WithEvents システム系3 As System.Windows.Forms.TabPage
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents メモ帳 As System.Windows.Forms.Button
    Friend WithEvents レジストリ As System.Windows.Forms.Button
    Friend WithEvents エクスプローラー As System.Windows.Forms.Button
    Friend WithEvents ネットワーク診断ツール As System.Windows.Forms.Button
    Friend WithEvents システム構成ユーティリティー As System.Windows.Forms.Button
    Friend WithEvents DirectX診断ツール As System.Windows.Forms.Button
    Friend WithEvents WindowsMessenger As System.Windows.Forms.Button
    Friend WithEvents ユーザー補助の設定ウィザード As System.Windows.Forms.Button
    Friend WithEvents ディスククリーンアップ As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents クリップブック As System.Windows.Forms.Button
    Friend WithEvents ネットミーティング As System.Windows.Forms.Button
    Friend WithEvents IME As System.Windows.Forms.Button
    Friend WithEvents コンポーネントサービス As System.Windows.Forms.Button
    Friend WithEvents DDE共有 As System.Windows.Forms.Button
    Friend WithEvents ダイヤラ As System.Windows.Forms.Button
    Friend WithEvents 外字エディッタ As System.Windows.Forms.Button
    Friend WithEvents Bluetoothファイル転送ウィザード As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents 新しい接続ウィザード As System.Windows.Forms.Button
    Friend WithEvents 遊び系 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents 拡大鏡 As System.Windows.Forms.Button
    Friend WithEvents ファイルと設定の転送ウィザード As System.Windows.Forms.Button
    Friend WithEvents コンソール As System.Windows.Forms.Button
    Friend WithEvents 同期させる項目 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents OutlookExpress As System.Windows.Forms.Button
    Friend WithEvents ナレーター As System.Windows.Forms.Button
    Friend WithEvents バックアップまたは復元ウィザード As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents スクリーンキーボード As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents 一発ソフトについてToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ゲーム As System.Windows.Forms.TabPage
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents システム系2 As System.Windows.Forms.TabPage
    Friend WithEvents Button23 As System.Windows.Forms.Button

End Class
