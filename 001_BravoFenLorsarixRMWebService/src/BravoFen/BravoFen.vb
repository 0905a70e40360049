Imports BravoFen.LorsarixRMWebService
Imports System.IO
Imports System.IO.Path
Imports System.Net
Imports System.Text
Imports System.Threading
Imports Ionic.Zip
Imports BravoFen.src.util
Imports TorviRix.src.util

Namespace Global.BravoFen
Public Class BravoFen

    'スプラッシュスクリーン用
    Private splash As SplashScreen = New SplashScreen
    Private APP_ID As String = "LorsarixRR"

    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' The tool runs as a process named after APP_ID plus "000", the same name as the
            ' executable that APP_PATH points to. If any such process exists, the form closes
            ' before anything is downloaded or any folder is deleted, because later steps replace
            ' the install folder.
            Dim processes As Process() = Process.GetProcessesByName("LorsarixRR000")

            If processes.Length > 0 Then
                MessageBox.Show("LorsarixR が起動中です. アプリケーションを閉じてからリクエストしてください")
                Me.Close()
                Return
            End If

            Dim RT_CD As String = ""
            Dim CONNECTION_MODE As String = ""
            Dim DESKTOP_SHORTCUT_FLG As Boolean = True
            Dim MENU_SHORTCUT_FLG As Boolean = True

            ' Arguments are read by position: route code, connection mode, desktop flag and menu
            ' flag. If fewer are supplied, the exception is swallowed and the later values keep
            ' their defaults. For example, one argument leaves CONNECTION_MODE empty and both
            ' shortcut flags True.
            If My.Application.CommandLineArgs.Count > 0 Then
                Try
                    RT_CD = My.Application.CommandLineArgs(0)
                    CONNECTION_MODE = My.Application.CommandLineArgs(1)
                    ' Converting the argument to Boolean throws on text such as "yes". The Catch
                    ' then leaves this flag and MENU_SHORTCUT_FLG at True.
                    DESKTOP_SHORTCUT_FLG = My.Application.CommandLineArgs(2)
                    MENU_SHORTCUT_FLG = My.Application.CommandLineArgs(3)
                Catch ex As Exception
                End Try
            End If

            Dim LOGIN_USER As String = RT_CD
            Dim setValueUtil = New SetValue

            splash.Show()
            splash.Refresh()

            Dim LocalRoot = setValueUtil.GetLorsarixRootPath(LOGIN_USER) & "\"
            ' For example, a LocalRoot of "C:\R\" gives "C:\R\LorsarixRR\LorsarixRR000.exe". The
            ' zip must therefore hold a top-level LorsarixRR folder.
            Dim APP_PATH As String = LocalRoot + APP_ID + "\" + APP_ID + "000.exe"

            splash.INSTALL_PATHLabel.Text = LocalRoot + APP_ID

            'ツール本体格納フォルダ
            Dim appRootPath As String = LocalRoot + APP_ID
            If Not Directory.Exists(LocalRoot) Then
                Directory.CreateDirectory(LocalRoot)
            End If

            Dim ConfigFolderPath = setValueUtil.GetLorsarixConfigPath(LOGIN_USER)
            Dim LocalSetting = ConfigFolderPath & "\LorsarixRRLocalSetting.xml"

            ' When the local settings file exists, its first row's RT_CD replaces the command-line
            ' route code as LOGIN_USER. If the file has no rows, a row is added using the
            ' command-line route code and written back. CONNECTION_MODE is never taken from the
            ' file.
            If IO.File.Exists(LocalSetting) = True Then
                Dim dsLocalSetting As New LorsarixRRLocalSetting
                dsLocalSetting.ReadXml(LocalSetting)

                If dsLocalSetting.RR001S001_PAGE01.Rows.Count > 0 Then
                    LOGIN_USER = dsLocalSetting.RR001S001_PAGE01.Rows(0).Item("RT_CD")
                Else
                    'dsLocalSettingそのものがない状況に落ちることは考えにくいのでSQLで作成する処理は省略
                    LOGIN_USER = RT_CD   '※仮対応
                    Dim row As LorsarixRRLocalSetting.RR001S001_PAGE01Row = dsLocalSetting.RR001S001_PAGE01.NewRR001S001_PAGE01Row
                    row.RT_CD = LOGIN_USER
                    row.EMP_CD = ""
                    row.PASSWORD = ""
                    row.CONNECTION_MODE = "1"
                    dsLocalSetting.RR001S001_PAGE01.AddRR001S001_PAGE01Row(row)
                    dsLocalSetting.WriteXml(LocalSetting)
                End If
            End If

            'プログレスの更新
            updatePrgress(0, "ダウンロードを開始します.......")

            Dim IS_NEW As String = ""
            ' The version lookup runs only when a connection mode was passed. Otherwise IS_NEW
            ' stays empty and the unversioned zip URL is used.
            If Not CONNECTION_MODE.Equals("") Then
                Dim clientCreater = New CreateRMWebServiceClient
                Dim client = clientCreater.Create()
                Dim dsM075_TRPR_VERSION As DataSet = client.SelectM075_TRPR_VERSIONGateway("")
                ' Single quotes are doubled so that the values stay inside the DataTable filter
                ' literals. For example, user "AB" and mode "2" match rows whose TARGET_USER is
                ' ALL or contains AB, and whose CONNECTION_MODE contains ",2,", such as ",1,2,".
                ' The first row of the descending VERSION sort is taken.
                Dim rows() As DataRow = dsM075_TRPR_VERSION.Tables("M075_TRPR_VERSION").Select("(TARGET_USER = 'ALL' OR TARGET_USER LIKE '%" & LOGIN_USER.Replace("'", "''") & "%') AND CONNECTION_MODE LIKE '%," & CONNECTION_MODE.Replace("'", "''") & ",%'", "VERSION DESC")
                If rows.Length > 0 Then
                    IS_NEW = rows(0).Item("VERSION")
                End If
            End If

            'プログレスの更新
            updatePrgress(10, "ダウンロード中.......")
            ' Blocks the UI thread for one second while the splash shows 10 before it moves to 30.
            Thread.Sleep(1000)
            'プログレスの更新
            updatePrgress(30, "ダウンロード中.......")

            ' Set before the WebClient is created, so that the download may use TLS 1.1 or 1.2.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12
            Dim wc As WebClient = New WebClient()
            If IS_NEW.Equals("") Then
                wc.DownloadFile(
                    LorsarixRMWebService.My.MySettings.Default.ApplicationUrl + APP_ID + ".zip",
                    appRootPath + ".zip")
            Else
                ' For example, mode "2" and version "105" give ApplicationUrl +
                ' "rr/2/105/LorsarixRR.zip". Both branches save the file beside the install folder
                ' as appRootPath + ".zip".
                Dim downloadUrl = String.Format(LorsarixRMWebService.My.MySettings.Default.ApplicationUrl + "rr/{0}/{1}/{2}.zip", CONNECTION_MODE, IS_NEW, APP_ID)
                wc.DownloadFile(
                    downloadUrl,
                    appRootPath + ".zip")
            End If

            'プログレスの更新
            updatePrgress(90, "アプリケーションを展開中.......")

            'ツールインストール
            If Directory.Exists(appRootPath) Then
                ' A failed delete is ignored. Extraction then overwrites the files that remain.
                Try
                    DeleteDirectory(appRootPath)
                Catch ex As Exception
                End Try
            End If

            ' Entry names are decoded as Shift_JIS so that Japanese file names come out correctly.
            ' Entries are extracted relative to LocalRoot, not appRootPath.
            Using zip As ZipFile = ZipFile.Read(appRootPath & ".zip", New ReadOptions With {.Encoding = System.Text.Encoding.GetEncoding("shift_jis")})
                zip.ExtractExistingFile = ExtractExistingFileAction.OverwriteSilently
                Dim extractRoot As String = Path.GetFullPath(LocalRoot)
                For Each entry As ZipEntry In zip
                    Dim entryPath As String = Path.GetFullPath(Path.Combine(extractRoot, entry.FileName))
                    ' extractRoot ends with a separator because LocalRoot does, so a sibling such
                    ' as "C:\Ry" does not pass the prefix test for "C:\R\". The first outside
                    ' entry aborts the loop. Earlier entries stay extracted, and the zip is left
                    ' in place.
                    If Not entryPath.StartsWith(extractRoot, StringComparison.OrdinalIgnoreCase) Then
                        Throw New IOException("展開先フォルダの外を指すエントリが含まれています: " & entry.FileName)
                    End If
                    entry.Extract(LocalRoot)
                Next
            End Using
            DeleteFile(appRootPath + ".zip")

            'デスクトップへのショートカット作成
            If DESKTOP_SHORTCUT_FLG Then
                ' createShortCut takes the folder as its second argument and the executable as its
                ' third.
                createShortCut(APP_ID,
                               System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory),
                               APP_PATH)
            End If
            'スタートメニューへのショートカット作成
            If MENU_SHORTCUT_FLG Then
                createShortCut(APP_ID,
                               System.Environment.GetFolderPath(Environment.SpecialFolder.Programs),
                               APP_PATH)
            End If

            'スプラッシュスクリーンの終了
            splash.Close()
            splash.Dispose()

            Me.Activate()
            Dim message As String = "アプリケーションの更新が完了しました。" + vbNewLine + "アプリケーションを起動します。"
            MessageBox.Show(message, "LorsarixR", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Only the user "ASX" receives CONNECTION_MODE as a command-line argument to the tool.
            If LOGIN_USER = "ASX" Then
                ' ツール実行
                Dim proc As Process = New Process()
                proc.StartInfo.FileName = APP_PATH
                proc.StartInfo.Arguments = CONNECTION_MODE
                proc.Start()
            Else
                ' ツール実行
                Process.Start(APP_PATH)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace)
        Finally
            ' Runs on every path, including the early Return when the tool is already running, so
            ' the updater never stays open.
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' ファイル削除
    ''' </summary>
    ''' <param name="stFilePath"></param>
    ''' <remarks></remarks>
    Public Shared Sub DeleteFile(ByVal stFilePath As String)

        ' FileInfo.Delete fails on read-only files, so the attribute is cleared first.
        Dim fInfo = New FileInfo(stFilePath)
        If fInfo.Exists Then
            If (fInfo.Attributes And FileAttributes.[ReadOnly]) = FileAttributes.[ReadOnly] Then
                fInfo.Attributes = FileAttributes.Normal
            End If
            fInfo.Delete()
        End If

    End Sub

    ''' <summary>
    ''' フォルダ削除
    ''' </summary>
    ''' <param name="dir"></param>
    ''' <remarks></remarks>
    Public Shared Sub DeleteDirectory(ByVal dir As String)

        ' Read-only attributes are cleared through the whole tree first, because the recursive
        ' Delete fails on read-only entries.
        Dim dirInfo = New DirectoryInfo(dir)
        RemoveReadonlyAttribute(dirInfo)

        'フォルダ内のファイルを消す
        Dim fi As FileInfo
        For Each fi In dirInfo.GetFiles()
            fi.Delete()
        Next

        dirInfo.Delete(True)

    End Sub

    ''' <summary>
    ''' 読み取り専用かそうでないか
    ''' </summary>
    ''' <param name="dirInfo"></param>
    ''' <remarks></remarks>
    Public Shared Sub RemoveReadonlyAttribute(ByVal dirInfo As DirectoryInfo)
        '最上位のフォルダを調べる
        If (dirInfo.Attributes And FileAttributes.[ReadOnly]) = FileAttributes.[ReadOnly] Then
            ' Setting Normal clears every attribute, so Hidden or System flags are removed as
            ' well.
            dirInfo.Attributes = FileAttributes.Normal
        End If

        'フォルダ内のすべてのファイルに対して
        Dim fi As FileInfo
        For Each fi In dirInfo.GetFiles()
            '読み取り専用属性がついていれば外す
            If (fi.Attributes And FileAttributes.[ReadOnly]) = FileAttributes.[ReadOnly] Then
                fi.Attributes = FileAttributes.Normal
            End If
        Next

        'サブフォルダに対して再帰的に呼び出す
        Dim di As DirectoryInfo
        For Each di In dirInfo.GetDirectories()
            RemoveReadonlyAttribute(di)
        Next
    End Sub

    ''' <summary>
    ''' ショートカット作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub createShortCut(ByVal APP_ID As String, ByVal TARGET_PATH As String, ByVal LINK_PATH As String)
        ' Any failure is swallowed, so a missing shortcut never stops the tool from being
        ' launched.
        Try
            'ショートカットのパスを取得
            Dim shortcutPath As String = Combine(TARGET_PATH, APP_ID & ".lnk")
            'ショートカットのリンク先
            Dim targetPath As String = LINK_PATH
            Dim wsh As New IWshRuntimeLibrary.WshShellClass
            'ショートカットオブジェクトの作成
            Dim shortcut As IWshRuntimeLibrary.IWshShortcut = CType(wsh.CreateShortcut(shortcutPath), IWshRuntimeLibrary.IWshShortcut)
            'ショートカットのリンク先を指定
            shortcut.TargetPath = targetPath
            'ショートカットのアイコン
            shortcut.IconLocation = System.Windows.Forms.Application.ExecutablePath + ",0"
            'ショートカットを作成
            shortcut.Save()
            'オブジェクト解放
            System.Runtime.InteropServices.Marshal.ReleaseComObject(shortcut)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' プログレスバーの更新
    ''' </summary>
    ''' <param name="VALUE"></param>
    ''' <remarks></remarks>
    Private Sub updatePrgress(ByVal VALUE As Integer,
                              ByVal MSG As String)

        ' Refresh repaints immediately. This is needed because the loading work runs on the UI
        ' thread without pumping messages.
        splash.ProgressMsg = MSG
        splash.ProgressValue = VALUE

        splash.Refresh()

    End Sub

    ''' <summary>
    ''' Returns False only when GetResponse raises a WebException, which HttpWebRequest does for
    ''' error statuses such as 404. Other exceptions propagate to the caller.
    ''' </summary>
    Private Function checkUrl(url As [String]) As Boolean

        Dim isAlive As Boolean = True
        ' リクエストの作成
        Dim request As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
        ' 結果格納用
        Dim response As HttpWebResponse = Nothing

        Try
            ' リクエストの送信
            response = CType(request.GetResponse(), HttpWebResponse)
            Dim statusCode As [String] = CStr(response.StatusCode)
            Dim statusDescription As [String] = response.StatusDescription

        Catch e1 As WebException
            isAlive = False
        Finally
            If response IsNot Nothing Then
                response.Close()
            End If
        End Try

        Return isAlive

    End Function

End Class
End Namespace
