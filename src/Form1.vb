' Runs a tray-resident form that builds a URL by appending the number typed in MaskedTextBox1 to a
' prefix, copies it to the clipboard, may open it, and appends each lookup to log.txt. The prefix
' lives in the shared field YU. The first three radio buttons set fixed prefixes, while the fourth
' radio button and the combo box read one from config.txt. In that file, the first three lines
' name the combo entries and lines four to six hold the matching prefixes. Handlers recreate
' config.txt and log.txt with default text whenever they find them missing, and Timer2 mirrors the
' shared fields into labels.
Imports System
Imports System.IO.File
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' These untyped fields are shared state between handlers: YU is the current prefix, NO the
    ''' last typed number, URL their concatenation, TX1 to TX3 the first three config lines, and si,
    ''' GYO and USER the working values of the config lookup.
    ''' </summary>
    Dim NO
    Dim URL
    Dim YU
    Dim si
    Dim USER As String
    Dim GYO
    Dim TX1
    Dim TX2
    Dim TX3

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' A close by the user just hides the form, so the process keeps running in the tray. Any
        ' other close, such as Application.Exit or Windows shutting down, closes it.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Visible = False
        End If
    End Sub

    Private Sub ToolStripTextBox5_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox5.Click
        MessageBox.Show("プログラムを終了します。ありがとうございました。", "プログラム終了", MessageBoxButtons.OK, MessageBoxIcon.None)


        ' The exit slide pins Left at 550 and steps Top from 0 by 30 while it is below 1200. That
        ' gives 40 positions, 0 to 1170, each followed by a 70 ms sleep, so about 2.8 seconds are
        ' spent on the UI thread before exiting.
        Dim moveS As Object = 0

        Me.Left = 550

        Do While moveS < 1200
            'Form1が、上から下に向かって動く
            Me.Top = moveS

            moveS = moveS + 30

            System.Threading.Thread.Sleep(70)

        Loop

        ' The tray icon is hidden before exiting so it does not linger in the notification area
        ' after the process ends.
        NotifyIcon1.Visible = False

        Application.Exit()


    End Sub

    ''' <summary>
    ''' Each of the first three radio buttons disables the combo box on every change, checked or
    ''' unchecked. It writes its fixed prefix to YU only when it becomes checked, so YU keeps the
    ''' last checked choice until another handler overwrites it.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ComboBox1.Enabled = False
        If RadioButton1.Checked = True Then
            YU = "https://trackings.post.japanpost.jp/services/srv/search/direct?reqCodeNo1="
        End If


    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        ComboBox1.Enabled = False
        If RadioButton3.Checked = True Then
            YU = "http://k2k.sagawa-exp.co.jp/p/web/okurijosearch.do?okurijoNo="
        End If


    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        ComboBox1.Enabled = False
        If RadioButton2.Checked = True Then
            YU = "http://jizen.kuronekoyamato.co.jp/jizen/servlet/crjz.b.NQ0010?id="
        End If


    End Sub


    ''' <summary>
    ''' Starts the clock timer, makes sure config.txt exists, and fills the combo from the first
    ''' three lines. The names are read only here, so edits to them take effect after a restart,
    ''' while the prefix lines are reread on every selection.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Start()
        ' The relative name resolves against the process's current directory, the same place
        ' Button2, Button4 and the log handlers use.
        Dim File As String = "config.txt"
        Dim sr As System.IO.StreamReader

        If System.IO.File.Exists(File) Then

        Else
            MessageBox.Show("'" & File & "'" & "は存在しません。ファイルを作成しました。")

            ' The default file holds three display names, then three prefixes in the same order,
            ' then explanatory lines. Names and prefixes must stay paired by position because the
            ' lookup reads prefix line SelectedIndex + 4.
            Dim sw As New StreamWriter("config.txt", False, _
            System.Text.Encoding.GetEncoding("shift_jis"))

            sw.Write("FedEx")
            sw.Write(Environment.NewLine & "DHL" & Environment.NewLine)

            sw.Write("UPS" & Environment.NewLine)

            sw.Write("https://www.fedex.com/apps/fedextrack/index.html?tracknumbers=" & Environment.NewLine)

            sw.Write("http://www.dhl.co.jp/ja/express/tracking.html?brand=DHL&AWB=" & Environment.NewLine)

            sw.Write("https://wwwapps.ups.com/WebTracking/track?HTMLVersion=5.0&loc=ja_JP&Requester=UPSHome&WBPM_lid=homepage/ct1.html_pnl_trk&trackNums=" & Environment.NewLine)

            sw.Write("追跡URL発行システムの書き方通りに、URL+追跡番号(追跡番号はソフト内で入力しますので含めないでください）" & Environment.NewLine)

            sw.Write("になるように1行目に記載してください(例を消し、希望のURLを）" & Environment.NewLine)
            sw.Write("尚、このファイルは削除すると自動的に生成されます。内容変更後はプログラムを再起動してください。" & Environment.NewLine)
            sw.Write("また、URL内には日本語を含めないでください。" & Environment.NewLine)
            sw.Write(Environment.NewLine)

            sw.Close()

        End If

        ' Only the first three lines are consumed here, and the reader is closed before the combo
        ' is filled.
        sr = New System.IO.StreamReader("config.txt", System.Text.Encoding.GetEncoding("shift_jis"))

        TX1 = sr.ReadLine()
        TX2 = sr.ReadLine()
        TX3 = sr.ReadLine()

        sr.Close()


        ComboBox1.Items.Add(TX1)
        ComboBox1.Items.Add(TX2)
        ComboBox1.Items.Add(TX3)

        ' DropDownList prevents free text, so only the three loaded names can be chosen, and the
        ' combo starts showing the first one.
        ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox1.Text = ComboBox1.GetItemText(ComboBox1.Items(0))

        ' Equal minimum and maximum sizes lock the window at 300 by 300. ToolStripTextBox6 and
        ' ToolStripTextBox7 switch between 500 and 300 wide the same way.
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.MaximumSize = New System.Drawing.Size(300, 300)

        AboutBox2.Show()

    End Sub

    ''' <summary>
    ''' Enables the combo box on every change of this button and loads the prefix for the current
    ''' combo selection, using the same lookup as ComboBox1_SelectedIndexChanged.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        ComboBox1.Enabled = True

        Dim File As String = "config.txt"
        Dim sr As System.IO.StreamReader
        Dim sw As System.IO.StreamWriter

        If System.IO.File.Exists(File) Then

        Else
            MessageBox.Show("'" & File & "'" & "は存在しません。ファイルを作成しました。")

            sw = New StreamWriter("config.txt", False, _
            System.Text.Encoding.GetEncoding("shift_jis"))

            sw.Write("FedEx")
            sw.Write(Environment.NewLine & "DHL" & Environment.NewLine)

            sw.Write("UPS" & Environment.NewLine)

            sw.Write("https://www.fedex.com/apps/fedextrack/index.html?tracknumbers=" & Environment.NewLine)

            sw.Write("http://www.dhl.co.jp/ja/express/tracking.html?brand=DHL&AWB=" & Environment.NewLine)

            sw.Write("https://wwwapps.ups.com/WebTracking/track?HTMLVersion=5.0&loc=ja_JP&Requester=UPSHome&WBPM_lid=homepage/ct1.html_pnl_trk&trackNums=" & Environment.NewLine)

            sw.Write("追跡URL発行システムの書き方通りに、URL+追跡番号(追跡番号はソフト内で入力しますので含めないでください）" & Environment.NewLine)

            sw.Write("になるように1行目に記載してください(例を消し、希望のURLを）" & Environment.NewLine)
            sw.Write("尚、このファイルは削除すると自動的に生成されます。内容変更後はプログラムを再起動してください。" & Environment.NewLine)
            sw.Write("また、URL内には日本語を含めないでください。" & Environment.NewLine)
            sw.Write(Environment.NewLine)

            sw.Close()

        End If

        sr = New System.IO.StreamReader("config.txt", System.Text.Encoding.GetEncoding("shift_jis"))


        GYO = 0

        si = ComboBox1.SelectedIndex

        Debug.WriteLine(si)

        si = si + 4

        While GYO < si

            USER = sr.ReadLine
            GYO = GYO + 1

        End While

        sr.Close()
        ' YU now holds the configured prefix, which Button1 and Button3 append the typed number
        ' to.
        YU = USER

    End Sub

    ''' <summary>
    ''' A second handler of RadioButton4 changes. It only recreates the default config.txt when it
    ''' is missing.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged_CreateConfig(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        Dim File As String = "config.txt"
        Dim sw As System.IO.StreamWriter

        If System.IO.File.Exists(File) Then

        Else
            MessageBox.Show("'" & File & "'" & "は存在しません。ファイルを作成しました。")

            sw = New StreamWriter("config.txt", False, _
            System.Text.Encoding.GetEncoding("shift_jis"))

            sw.Write("FedEx")
            sw.Write(Environment.NewLine & "DHL" & Environment.NewLine)

            sw.Write("UPS" & Environment.NewLine)

            sw.Write("https://www.fedex.com/apps/fedextrack/index.html?tracknumbers=" & Environment.NewLine)

            sw.Write("http://www.dhl.co.jp/ja/express/tracking.html?brand=DHL&AWB=" & Environment.NewLine)

            sw.Write("https://wwwapps.ups.com/WebTracking/track?HTMLVersion=5.0&loc=ja_JP&Requester=UPSHome&WBPM_lid=homepage/ct1.html_pnl_trk&trackNums=" & Environment.NewLine)

            sw.Write("追跡URL発行システムの書き方通りに、URL+追跡番号(追跡番号はソフト内で入力しますので含めないでください）" & Environment.NewLine)

            sw.Write("になるように1行目に記載してください(例を消し、希望のURLを）" & Environment.NewLine)
            sw.Write("尚、このファイルは削除すると自動的に生成されます。内容変更後はプログラムを再起動してください。" & Environment.NewLine)
            sw.Write("また、URL内には日本語を含めないでください。" & Environment.NewLine)
            sw.Write(Environment.NewLine)

            sw.Close()

        End If

    End Sub

    ''' <summary>
    ''' Builds the URL from YU and the typed number, shows the number in TextBox1, copies the URL,
    ''' opens it with Process.Start, then appends a log line.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Button1.Click

        Dim sw As System.IO.StreamWriter

        NO = MaskedTextBox1.Text

        TextBox1.Text = NO

        URL = YU + NO

        ' The input box is cleared, but the number stays in TextBox1 so Button7 can copy it later.
        MaskedTextBox1.Clear()

        Clipboard.Clear()

        Clipboard.SetText(URL)

        Call Process.Start(URL)

        MessageBox.Show("クリップボードにURLがコピーされました。")

        Dim File As String = "log.txt"

        ' A missing log.txt is first written fresh with a header line and a blank line. The append
        ' below then always lands after that header.
        If System.IO.File.Exists(File) Then

        Else

            MessageBox.Show("'" & File & "'" & "は存在しません。ファイルを作成しました。")

            sw = New StreamWriter("log.txt", False, _
            System.Text.Encoding.GetEncoding("shift_jis"))

            sw.Write("以下検索ログとなります。" & Environment.NewLine)
            sw.Write(Environment.NewLine)

            sw.Close()

        End If

        sw = New StreamWriter("log.txt", True, _
    System.Text.Encoding.GetEncoding("shift_jis"))

        ' Each entry is one line of timestamp, number and full URL separated by spaces. For
        ' example, number 123 with prefix P gives the timestamp followed by " 123 P123".
        sw.Write(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") + " " + NO + " " + URL + Environment.NewLine)

        sw.Close()

    End Sub


    ''' <summary>
    ''' Same flow as Button1_Click without Process.Start, so the URL is only copied and logged.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim sw As System.IO.StreamWriter

        NO = MaskedTextBox1.Text

        TextBox1.Text = NO

        URL = YU + NO

        MaskedTextBox1.Clear()

        Clipboard.Clear()

        Clipboard.SetText(URL)

        MessageBox.Show("クリップボードにURLがコピーされました。")

        Dim File As String = "log.txt"

        If System.IO.File.Exists(File) Then

        Else
            MessageBox.Show("'" & File & "'" & "は存在しません。ファイルを作成しました。")

            Dim sw_book As New StreamWriter("log.txt", False, _
            System.Text.Encoding.GetEncoding("shift_jis"))

            sw_book.Write("以下検索ログとなります。" & Environment.NewLine)
            sw_book.Write(Environment.NewLine)

            sw_book.Close()

        End If

        sw = New StreamWriter("log.txt", True, _
    System.Text.Encoding.GetEncoding("shift_jis"))

        sw.Write(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") + " " + NO + " " + URL + Environment.NewLine)

        sw.Close()

    End Sub

    Private Sub ToolStripTextBox2_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox2.Click

        AboutBox1.Show()

    End Sub


    ''' <summary>
    ''' Opens a fixed web page through Process.Start, as the next handler also does.
    ''' </summary>
    Private Sub ToolStripTextBox3_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox3.Click
        System.Diagnostics.Process.Start("https://www.amazon.co.jp/gp/registry/wishlist/SAMPLEWISHLIST/")

    End Sub

    Private Sub ToolStripTextBox4_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox4.Click
        System.Diagnostics.Process.Start("https://twitter.com/sample_account?lang=ja")

    End Sub

    ''' <summary>
    ''' Recreates config.txt if missing, then opens it through Process.Start for editing. Prefix
    ''' edits apply on the next selection, while name edits need a restart because Form1_Load alone
    ''' reads the names.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim File As String = "config.txt"

        Dim sw As System.IO.StreamWriter

        If System.IO.File.Exists(File) Then

        Else
            MessageBox.Show("'" & File & "'" & "は存在しません。ファイルを作成しました。")

            sw = New StreamWriter("config.txt", False, _
            System.Text.Encoding.GetEncoding("shift_jis"))

            sw.Write("FedEx")
            sw.Write(Environment.NewLine & "DHL" & Environment.NewLine)

            sw.Write("UPS" & Environment.NewLine)

            sw.Write("https://www.fedex.com/apps/fedextrack/index.html?tracknumbers=" & Environment.NewLine)

            sw.Write("http://www.dhl.co.jp/ja/express/tracking.html?brand=DHL&AWB=" & Environment.NewLine)

            sw.Write("https://wwwapps.ups.com/WebTracking/track?HTMLVersion=5.0&loc=ja_JP&Requester=UPSHome&WBPM_lid=homepage/ct1.html_pnl_trk&trackNums=" & Environment.NewLine)

            sw.Write("追跡URL発行システムの書き方通りに、URL+追跡番号(追跡番号はソフト内で入力しますので含めないでください）" & Environment.NewLine)

            sw.Write("になるように1行目に記載してください(例を消し、希望のURLを）" & Environment.NewLine)
            sw.Write("尚、このファイルは削除すると自動的に生成されます。内容変更後はプログラムを再起動してください。" & Environment.NewLine)
            sw.Write("また、URL内には日本語を含めないでください。" & Environment.NewLine)
            sw.Write(Environment.NewLine)

            sw.Close()

        End If

        Call Process.Start(File)

    End Sub

    ''' <summary>
    ''' Refreshes the clock label with the current time on each tick of the timer started in
    ''' Form1_Load.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label2.Text = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")

    End Sub

    ''' <summary>
    ''' Runs the same SelectedIndex + 4 line lookup as RadioButton4_CheckedChanged on every
    ''' selection change, recreating config.txt first if it is missing.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim File As String = "config.txt"
        Dim sr As System.IO.StreamReader
        Dim sw As System.IO.StreamWriter


        If System.IO.File.Exists(File) Then

        Else
            MessageBox.Show("'" & File & "'" & "は存在しません。ファイルを作成しました。")

            sw = New StreamWriter("config.txt", False, _
            System.Text.Encoding.GetEncoding("shift_jis"))

            sw.Write("FedEx")
            sw.Write(Environment.NewLine & "DHL" & Environment.NewLine)

            sw.Write("UPS" & Environment.NewLine)

            sw.Write("https://www.fedex.com/apps/fedextrack/index.html?tracknumbers=" & Environment.NewLine)

            sw.Write("http://www.dhl.co.jp/ja/express/tracking.html?brand=DHL&AWB=" & Environment.NewLine)

            sw.Write("https://wwwapps.ups.com/WebTracking/track?HTMLVersion=5.0&loc=ja_JP&Requester=UPSHome&WBPM_lid=homepage/ct1.html_pnl_trk&trackNums=" & Environment.NewLine)

            sw.Write("追跡URL発行システムの書き方通りに、URL+追跡番号(追跡番号はソフト内で入力しますので含めないでください）" & Environment.NewLine)

            sw.Write("になるように1行目に記載してください(例を消し、希望のURLを）" & Environment.NewLine)
            sw.Write("尚、このファイルは削除すると自動的に生成されます。内容変更後はプログラムを再起動してください。" & Environment.NewLine)
            sw.Write("また、URL内には日本語を含めないでください。" & Environment.NewLine)
            sw.Write(Environment.NewLine)

            sw.Close()

        End If

        sr = New System.IO.StreamReader("config.txt", System.Text.Encoding.GetEncoding("shift_jis"))


        GYO = 0

        si = ComboBox1.SelectedIndex

        Debug.WriteLine(si)

        si = si + 4

        While GYO < si

            USER = sr.ReadLine
            GYO = GYO + 1

        End While

        sr.Close()


        YU = USER

    End Sub

    ''' <summary>
    ''' Opens the current working directory, which holds config.txt and log.txt, through
    ''' Process.Start.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Call Process.Start(".\")

    End Sub

    ''' <summary>
    ''' Ensures log.txt exists with its header, then opens it through Process.Start.
    ''' </summary>
    Private Sub ToolStripTextBox1_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox1.Click
        Dim File As String = "log.txt"
        If System.IO.File.Exists(File) Then

        Else
            MessageBox.Show("'" & File & "'" & "は存在しません。ファイルを作成しました。")


            Dim sw_book As New StreamWriter("log.txt", False, _
            System.Text.Encoding.GetEncoding("shift_jis"))

            sw_book.Write("以下検索ログとなります。" & Environment.NewLine)
            sw_book.Write(Environment.NewLine)

            sw_book.Close()

        End If
        Call Process.Start("log.txt")


    End Sub


    Private Sub ｼｮｰﾄｶｯﾄを作成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ｼｮｰﾄｶｯﾄを作成ToolStripMenuItem.Click
        'デスクトップにショートカットを作成
        Dim linkPath As String = System.IO.Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory),
            "発送ツール.lnk")
        Dim shtcut As Object
        Dim targetPath As String = Application.ExecutablePath
        ' Creates the COM object registered under this CLSID by late binding. CreateShortcut,
        ' TargetPath, IconLocation and Save are resolved at run time, which compiles only with
        ' Option Strict off.
        Dim t As Type = Type.GetTypeFromCLSID(New Guid("72C24DD5-D70A-438B-8A42-98424B88AFB8"))
        shtcut = Activator.CreateInstance(t)
        Dim link As Object = shtcut.CreateShortcut(linkPath)
        link.TargetPath = targetPath
        ' The ",0" suffix selects the first icon resource inside the executable.
        link.IconLocation = Application.ExecutablePath & ",0"
        link.Save()
        ' The link object is released before the shell object that created it.
        System.Runtime.InteropServices.Marshal.FinalReleaseComObject(link)
        System.Runtime.InteropServices.Marshal.FinalReleaseComObject(shtcut)

    End Sub

    ''' <summary>
    ''' Widens the locked size to 500 by 300, and the next handler restores 300 by 300.
    ''' </summary>
    Private Sub ToolStripTextBox6_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox6.Click
        Me.MinimumSize = New System.Drawing.Size(500, 300)
        Me.MaximumSize = New System.Drawing.Size(500, 300)

    End Sub

    Private Sub ToolStripTextBox7_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox7.Click
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.MaximumSize = New System.Drawing.Size(300, 300)

    End Sub

    ''' <summary>
    ''' Copies the shared fields into labels on each tick and fills the progress bar. Timer3 resets
    ''' it to 0, so the bar alternates at the two timers' intervals.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Label4.Text = "NO " + NO
        Label5.Text = "URL " + URL
        Label6.Text = "YU " + YU
        Label7.Text = si
        Label8.Text = "USER " + USER
        Label9.Text = GYO
        Label10.Text = "TX1 " + TX1
        Label11.Text = "TX2 " + TX2
        Label12.Text = "TX3 " + TX3

        ProgressBar1.Value = 100
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ProgressBar1.Value = 0
    End Sub

    ''' <summary>
    ''' Putting an empty DataObject on the clipboard replaces whatever it held.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Clipboard.SetDataObject(New DataObject())
    End Sub

    ''' <summary>
    ''' Shows AboutBox2 again on each tick, as Button6 and Form1_Load also do.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        AboutBox2.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        AboutBox2.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Clipboard.SetText throws on an empty string, so an empty TextBox1 copies nothing.
        If TextBox1.Text = "" Then Exit Sub
        Clipboard.SetText(TextBox1.Text)
        MessageBox.Show("クリップボードに追跡番号がコピーされました。")

    End Sub

    ''' <summary>
    ''' A left release always makes the form visible but changes WindowState and activates it only
    ''' when minimized. A right release attaches ContextMenuStrip1 so the block below can show it.
    ''' </summary>
    Private Sub NotifyIcon1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            'ウィンドウを元に戻しアクティブにする
            Me.Visible = True
            If Me.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
                Me.WindowState = System.Windows.Forms.FormWindowState.Normal
                Me.Activate()
            End If
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            '右クリックの場合はボタンを離したときにコンテキストメニューを表示
            Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        End If

        ' The menu is shown by invoking NotifyIcon's non-public ShowContextMenu through
        ' reflection, which depends on that member existing in the loaded Windows Forms assembly.
        ' Only a right release sets the menu, and it is cleared afterwards, so a left release
        ' shows nothing here.
        If Not Me.NotifyIcon1.ContextMenuStrip Is Nothing Then
            '本来表示されるメソッドを取得して実行する
            Dim notify As System.Reflection.MethodInfo = _
              GetType(System.Windows.Forms.NotifyIcon).GetMethod( _
                "ShowContextMenu", _
                System.Reflection.BindingFlags.Instance Or _
                System.Reflection.BindingFlags.NonPublic)
            notify.Invoke(Me.NotifyIcon1, Nothing)
            'NotifyIcon.ContextMenuプロパティがNothingのときしか出ないため
            Me.NotifyIcon1.ContextMenuStrip = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Tray-menu counterpart of a left release on the tray icon.
    ''' </summary>
    Private Sub 開くToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 開くToolStripMenuItem.Click
        'ウィンドウを元に戻しアクティブにする
        Me.Visible = True
        If Me.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
            Me.WindowState = System.Windows.Forms.FormWindowState.Normal
            Me.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Exits at once, without the farewell message or slide animation of ToolStripTextBox5.
    ''' </summary>
    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        NotifyIcon1.Visible = False
        Application.Exit()

    End Sub

End Class
