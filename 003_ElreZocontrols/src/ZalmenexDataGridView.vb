' Extends the WinForms DataGridView with preset color themes, gradient column headers, optional
' row numbers, a last column that fills the remaining width, click-driven sorting and a
' right-click menu for copy, paste and row deletion. The first OnPaint applies the theme chosen by
' GridUI, fits the last column and switches sortable columns to programmatic sorting, then sets
' isDisplayed so this setup runs once. After that, a GridUI change only alters the header
' gradient, which CellPainting recomputes on every paint. Header clicks go through sortData, which
' clears isAutoResize around Sort so OnDataBindingComplete does not re-fit columns. Ctrl+V and the
' Paste menu item both hand the clipboard work to ZalmenexDataGridViewPaste and report the outcome
' through PasteEnd or PasteError.
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports ElreZo.controls.src.usaeldatagridview

''' <summary>
''' GridUI, IsGradientHeder and the header colors can be set at any time before the first paint, and
''' setGridUi will apply the theme then.
''' </summary>
Public Class ZalmenexDataGridView
    Inherits System.Windows.Forms.DataGridView

#Region "プロパティ"
    ''' <summary>
    ''' Normal, Zalmenex, Chintai, InfiniBBW and LorsarixR each have a case in setGridUi. Custom has
    ''' none there, so it keeps whatever styles the grid already has.
    ''' </summary>
    Enum ZalmenexDataGridViewUI
        Normal = 0
        Zalmenex = 10
        Chintai = 20
        InfiniBBW = 30
        LorsarixR = 40
        Custom = 99
    End Enum

    ''' <summary>
    ''' Set True at the end of the first OnPaint and never cleared, so theme, last-column fit and
    ''' sort-mode setup happen once per control instance.
    ''' </summary>
    Private isDisplayed As Boolean      ' データグリッドの表示設定を行ったかを保持
    ''' <summary>
    ''' Read only by OnDataBindingComplete. sortData holds it False while Sort runs.
    ''' </summary>
    Private isAutoResize As Boolean     ' 自動リサイズを行うかを保持

    ''' <summary>
    ''' Starts as Normal, the enum's zero value, until GridUI is set.
    ''' </summary>
    Private _GridUI As ZalmenexDataGridViewUI
    Private _IsGradientHeder As Boolean   ' グラデーションビューヘッダー
    Private _HeaderColor1 As Color       ' グラデーションカラーヘッダー [1]
    Private _HeaderColor2 As Color       ' グラデーションカラーヘッダー [2]
    Private _IsDisplayRowIndexNo As Boolean    ' 行番号を表示するか

    ''' <summary>
    ''' Row numbers and the custom gradient start off and column auto-fit starts on. The theme
    ''' itself is not applied until the first paint.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()

        Me._IsGradientHeder = False
        Me._IsDisplayRowIndexNo = False

        Me.isDisplayed = False
        Me.isAutoResize = True
    End Sub

    ''' <summary>
    ''' A plain setter that neither restyles nor repaints. Cell styles are applied only at first
    ''' paint, so a later change affects the header gradient but not row colors.
    ''' </summary>
    Public Property GridUI() As ZalmenexDataGridView.ZalmenexDataGridViewUI
        Get
            Return Me._GridUI
        End Get
        Set(ByVal value As ZalmenexDataGridView.ZalmenexDataGridViewUI)
            Me._GridUI = value
        End Set
    End Property

    ''' <summary>　グラデーションビューヘッダー</summary>
    Public Property IsGradientHeder() As Boolean
        Get
            Return Me._IsGradientHeder
        End Get
        Set(ByVal value As Boolean)
            ' Takes effect at the next header paint, because CellPainting reads the field each
            ' time. Setting it does not invalidate the grid.
            Me._IsGradientHeder = value
        End Set
    End Property

    ''' <summary>　グラデーションカラーヘッダー [1]</summary>
    Public Property HeaderColor1() As Color
        Get
            Return Me._HeaderColor1
        End Get
        Set(ByVal value As Color)
            ' Color at the top edge of each header cell when the gradient uses custom colors.
            Me._HeaderColor1 = value
        End Set
    End Property

    ''' <summary>　グラデーションカラーヘッダー [2]</summary>
    Public Property HeaderColor2() As Color
        Get
            Return Me._HeaderColor2
        End Get
        Set(ByVal value As Color)
            ' Color at the bottom edge of each header cell when the gradient uses custom colors.
            Me._HeaderColor2 = value
        End Set
    End Property

    ''' <summary>　行番号を表示するか</summary>
    Public Property IsDisplayRowIndexNo() As Boolean
        Get
            Return Me._IsDisplayRowIndexNo
        End Get
        Set(ByVal value As Boolean)
            ' Read on every RowPostPaint, so a change shows as each row is next repainted.
            Me._IsDisplayRowIndexNo = value
        End Set
    End Property

#End Region

#Region "イベント"
    ''' <summary>
    ''' Both events carry the PasteResult as sender and a ZalmenexDataGridViewPasteEventArgs as e.
    ''' PasteEnd is raised only for PasteResult.OK, and PasteError for every other code.
    ''' </summary>
    Public Event PasteEnd(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event PasteError(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

    ''' <summary>
    ''' Setup waits for the first paint so that columns added in the designer or by binding before
    ''' the grid is shown are included. Columns added after the first paint keep their own sort
    ''' mode.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        If Me.isDisplayed = False Then
            ' 表示設定
            Me.setGridUi()

            ' 右に隙間なくする
            Me.resizeLastCell()

            ' ソートの初期設定
            For Each clm As DataGridViewColumn In Me.Columns
                ' Automatic columns become Programmatic so a header click does not sort by itself.
                ' Sorting then happens only through sortData. NotSortable columns are left as they
                ' are, and sortData checks for that mode.
                If clm.SortMode <> DataGridViewColumnSortMode.NotSortable Then
                    clm.SortMode = DataGridViewColumnSortMode.Programmatic
                End If
            Next

            ' Set after the setup work, so if setGridUi throws, the whole setup is tried again on
            ' the next paint.
            Me.isDisplayed = True
        End If
    End Sub

#Region " 行番号と色の表示 "
#Region "_RowPostPaint(行番号と色)"
    ''' <summary>
    ''' Draws row numbers after each row is painted, on top of the row header's normal content.
    ''' </summary>
    Private Sub ZalmenexDataGridView_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles Me.RowPostPaint
        Me.displayRowIndexNo(e)
    End Sub

    Private Sub ZalmenexDataGridView_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles Me.CellPainting
        ' Only the column header row gets custom painting: RowIndex -1, which includes the
        ' top-left corner cell. Data cells and row headers always use default painting.
        If (e.RowIndex <> -1) Then Return

        ' The three presets always get a gradient. Normal, LorsarixR and Custom get one only when
        ' IsGradientHeder is True, and then use HeaderColor1 and HeaderColor2.
        If Me._IsGradientHeder = True Or Me._GridUI = ZalmenexDataGridViewUI.Zalmenex Or Me._GridUI = ZalmenexDataGridViewUI.Chintai Or Me._GridUI = ZalmenexDataGridViewUI.InfiniBBW Then
            ' 描画色/ヘッダー[1]
            Dim HeaderColor1 As Color
            Dim HeaderColor2 As Color

            ' Preset themes ignore HeaderColor1 and HeaderColor2. With Vertical mode the first
            ' color is at the top of the cell and the second at the bottom; for Zalmenex that is
            ' (100,200,230) fading to (20,20,20).
            Select Case Me._GridUI
                Case ZalmenexDataGridViewUI.Zalmenex
                    HeaderColor1 = System.Drawing.Color.FromArgb(100, 200, 230)
                    HeaderColor2 = System.Drawing.Color.FromArgb(20, 20, 20)
                Case ZalmenexDataGridViewUI.Chintai
                    HeaderColor1 = System.Drawing.Color.FromArgb(230, 240, 250)
                    HeaderColor2 = System.Drawing.Color.FromArgb(250, 250, 250)
                Case ZalmenexDataGridViewUI.InfiniBBW
                    HeaderColor1 = System.Drawing.Color.FromArgb(180, 190, 245)
                    HeaderColor2 = System.Drawing.Color.FromArgb(230, 240, 250)
                Case Else
                    HeaderColor1 = Me._HeaderColor1
                    HeaderColor2 = Me._HeaderColor2
            End Select

            ' グラデーションブラシの作成
            Dim GradientBrush As New LinearGradientBrush(e.CellBounds, _
                HeaderColor1, _
                HeaderColor2, _
                LinearGradientMode.Vertical)

            ' A new brush is built for each header cell because its gradient is tied to that
            ' cell's bounds. Finally disposes it even if FillRectangle throws.
            Try
                e.Graphics.FillRectangle(GradientBrush, e.CellBounds)
            Finally
                GradientBrush.Dispose()
            End Try

            ' ベースの描画から、背景のみ除外する
            Dim EntirePaint As DataGridViewPaintParts = e.PaintParts And Not DataGridViewPaintParts.Background
            e.Paint(e.ClipBounds, EntirePaint)

            ' ペイントが完了していることを通知
            e.Handled = True
        End If
    End Sub

    ''' <summary>　行番号の表示</summary>
    ''' <param name="e"></param>
    Private Sub displayRowIndexNo(ByVal e As DataGridViewRowPostPaintEventArgs)
        ' Any exception while drawing the number is caught and dropped, so a failure leaves the
        ' header blank rather than stopping row painting.
        Try
            If Me._IsDisplayRowIndexNo = True Then
                ' The box starts at the row's left edge and is RowHeadersWidth minus 4 wide, so
                ' right-aligned text ends 4 pixels inside the header's right edge. For example,
                ' RowHeadersWidth 41 gives a 37-pixel box.
                Dim point As Rectangle = New Rectangle(e.RowBounds.Location.X, _
                                                         e.RowBounds.Location.Y, _
                                                         Me.RowHeadersWidth - 4, _
                                                         Me.Rows(e.RowIndex).Height)
                ' The uncommitted new row at the bottom gets no number. With three data rows the
                ' headers read 1, 2 and 3, and the blank row stays empty.
                If Not (Me.Rows(e.RowIndex).IsNewRow) Then
                    Dim Fnt As Font
                    If IsNothing(Me.RowHeadersDefaultCellStyle.Font) Then
                        ' Fallback font, used only when the row-header style has no font of its
                        ' own.
                        Fnt = New Font("MS UI Gothic", 9)
                    Else
                        Fnt = Me.RowHeadersDefaultCellStyle.Font
                    End If
                    Try
                        ' RowIndex is zero-based, so the row at index 0 is shown as 1.
                        TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString, _
                                             Fnt, point, _
                                             Me.RowHeadersDefaultCellStyle.ForeColor, _
                                             TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
                    Finally
                        ' Disposes only the fallback font created above. The style's font is still
                        ' used by the grid and must stay alive.
                        If Fnt IsNot Me.RowHeadersDefaultCellStyle.Font Then Fnt.Dispose()
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region
#End Region

#Region " グリッドの設定（色、表ライン、etc） "
    ''' <summary>
    ''' データグリッドの表示設定を行う
    ''' </summary>
    Private Sub setGridUi()
        ' 表示設定
        Select Case Me._GridUI
            ' Normal sets all four styles to DefaultCellStyle. With EnableHeadersVisualStyles
            ' True, headers take their look from the system visual style when one is active.
            ' Custom matches no case, so it falls through the Select and changes nothing.
            Case ZalmenexDataGridViewUI.Normal
                ' Normal
                ' 青線
                Me.EnableHeadersVisualStyles = True

                ' 通常色
                Me.RowHeadersDefaultCellStyle = Me.DefaultCellStyle
                Me.ColumnHeadersDefaultCellStyle = Me.DefaultCellStyle
                Me.RowsDefaultCellStyle = Me.DefaultCellStyle
                Me.AlternatingRowsDefaultCellStyle = Me.DefaultCellStyle

                ' 背景設定
                Me.BackgroundColor = System.Drawing.SystemColors.AppWorkspace
            ' Dark theme: near-black headers and rows with light grey text, and alternating rows
            ' slightly bluer. Grid lines use the same cyan as the top of this theme's header
            ' gradient, and rows and columns are sized to all cells.
            Case ZalmenexDataGridViewUI.Zalmenex
                ' ZALMENEX
                ' ヘッダー設定の色指定
                Dim styleHeader As New DataGridViewCellStyle
                Dim styleRow As New DataGridViewCellStyle
                Dim styleRowAdv As New DataGridViewCellStyle
                Dim styleCmbo As New DataGridViewCellStyle
                Dim styleBnt As New DataGridViewImageCell

                ' 青線なくなる
                Me.EnableHeadersVisualStyles = False

                With styleHeader
                    ' 文字色
                    .ForeColor = Color.FromArgb(200, 200, 200)
                    ' 背景色
                    .BackColor = Color.FromArgb(20, 20, 20)
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(150, 150, 150)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.FromArgb(20, 20, 80)
                End With
                ' EnableHeadersVisualStyles was set False just above. Without that, the system
                ' visual style would override these header colors.
                Me.RowHeadersDefaultCellStyle = styleHeader
                Me.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single ' 罫線設定

                Me.ColumnHeadersDefaultCellStyle = styleHeader
                Me.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single ' 罫線設定

                ' 通常色
                With styleRow
                    ' 文字色
                    .ForeColor = Color.FromArgb(200, 200, 200)
                    ' 背景色
                    .BackColor = Color.FromArgb(20, 20, 20)
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(150, 150, 150)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.FromArgb(20, 20, 80)
                End With
                Me.RowsDefaultCellStyle = styleRow
                ' 縞色
                With styleRowAdv
                    ' 文字色
                    .ForeColor = Color.FromArgb(200, 200, 200)
                    ' 背景色
                    .BackColor = Color.FromArgb(30, 30, 50)
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(150, 150, 150)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.FromArgb(20, 20, 80)
                End With
                Me.AlternatingRowsDefaultCellStyle = styleRowAdv

                ' 背景色/全体の背景色
                Me.BackgroundColor = Color.FromArgb(20, 20, 20)

                ' 背景色/全体の表計算ライン
                Me.GridColor = Color.FromArgb(100, 200, 230)


                ' 文字の周りのサイズ
                Me.DefaultCellStyle.Padding = New Padding(1)
                ' ウィンドウサイズ変更時に行サイズも自動調整する
                Me.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                ' 自動幅設定
                Me.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            ' Light theme: near-white headers and rows with black text, pale lavender alternating
            ' rows and a midnight-blue area behind the rows. Like Zalmenex, it sizes rows and
            ' columns to all cells.
            Case ZalmenexDataGridViewUI.Chintai
                ' Chintai
                ' ヘッダー設定の色指定
                Dim styleHeader As New DataGridViewCellStyle
                Dim styleRow As New DataGridViewCellStyle
                Dim styleRowAdv As New DataGridViewCellStyle
                Dim styleCmbo As New DataGridViewCellStyle
                Dim styleBnt As New DataGridViewImageCell

                ' 青線なくなる
                Me.EnableHeadersVisualStyles = False

                ' ヘッダー部（行番号列・列名）
                With styleHeader
                    ' 文字色
                    .ForeColor = Color.Black
                    ' 背景色
                    .BackColor = Color.FromArgb(250, 250, 250)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.MidnightBlue
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(220, 220, 255)
                End With
                Me.RowHeadersDefaultCellStyle = styleHeader
                Me.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single ' 罫線設定

                Me.ColumnHeadersDefaultCellStyle = styleHeader
                Me.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single ' 罫線設定

                ' 通常色
                With styleRow
                    ' 文字色
                    .ForeColor = Color.Black
                    ' 背景色
                    .BackColor = Color.FromArgb(250, 250, 250)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.MidnightBlue
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(220, 220, 255)
                End With
                Me.RowsDefaultCellStyle = styleRow
                ' 縞色
                With styleRowAdv
                    ' 文字色
                    .ForeColor = Color.Black
                    ' 背景色
                    .BackColor = Color.FromArgb(240, 240, 255)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.MidnightBlue
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(220, 220, 255)
                End With

                Me.AlternatingRowsDefaultCellStyle = styleRowAdv

                ' 背景色/全体の背景色
                Me.BackgroundColor = Color.MidnightBlue

                ' 背景色/全体の表計算ライン
                Me.GridColor = Color.FromArgb(100, 200, 230)

                ' 文字の周りのサイズ
                Me.DefaultCellStyle.Padding = New Padding(1)
                ' ウィンドウサイズ変更時に行サイズも自動調整する
                Me.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                ' 自動幅設定
                Me.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            ' Unlike Zalmenex and Chintai, this theme leaves column widths unmanaged
            ' (AutoSizeColumnsMode None). LorsarixR does the same.
            Case ZalmenexDataGridViewUI.InfiniBBW
                ' BBW
                ' ヘッダー設定の色指定
                Dim styleHeader As New DataGridViewCellStyle
                ' Differs from Chintai only in its pale blue header background and in leaving
                ' column widths to the designer and resizeLastCell.
                Dim styleRow As New DataGridViewCellStyle
                Dim styleRowAdv As New DataGridViewCellStyle
                Dim styleCmbo As New DataGridViewCellStyle
                Dim styleBnt As New DataGridViewImageCell

                ' 青線なくなる
                Me.EnableHeadersVisualStyles = False

                ' ヘッダー部（行番号列・列名）
                With styleHeader
                    ' 文字色
                    .ForeColor = Color.Black
                    ' 背景色
                    .BackColor = Color.FromArgb(230, 240, 250)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.MidnightBlue
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(220, 220, 255)
                End With
                Me.RowHeadersDefaultCellStyle = styleHeader
                Me.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single ' 罫線設定

                Me.ColumnHeadersDefaultCellStyle = styleHeader
                Me.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single ' 罫線設定

                ' 通常色
                With styleRow
                    ' 文字色
                    .ForeColor = Color.Black
                    ' 背景色
                    .BackColor = Color.FromArgb(250, 250, 250)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.MidnightBlue
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(220, 220, 255)
                End With
                Me.RowsDefaultCellStyle = styleRow
                ' 縞色
                With styleRowAdv
                    ' 文字色
                    .ForeColor = Color.Black
                    ' 背景色
                    .BackColor = Color.FromArgb(240, 240, 255)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.MidnightBlue
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(220, 220, 255)
                End With

                Me.AlternatingRowsDefaultCellStyle = styleRowAdv

                ' 背景色/全体の背景色
                Me.BackgroundColor = Color.MidnightBlue

                ' 背景色/全体の表計算ライン
                Me.GridColor = Color.FromArgb(100, 200, 230)

                ' 文字の周りのサイズ
                Me.DefaultCellStyle.Padding = New Padding(1)
                ' ウィンドウサイズ変更時に行サイズも自動調整する
                Me.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                ' 自動幅設定
                Me.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None

            ' Uses the same header and row colors as InfiniBBW, with pale green alternating rows,
            ' a dark navy surround and lime grid lines. It gets a header gradient only when
            ' IsGradientHeder is True.
            Case ZalmenexDataGridViewUI.LorsarixR

                ' ヘッダー設定の色指定
                Dim styleHeader As New DataGridViewCellStyle
                Dim styleRow As New DataGridViewCellStyle
                Dim styleRowAdv As New DataGridViewCellStyle
                Dim styleCmbo As New DataGridViewCellStyle
                Dim styleBnt As New DataGridViewImageCell

                ' 青線なくなる
                Me.EnableHeadersVisualStyles = False

                ' ヘッダー部（行番号列・列名）
                With styleHeader
                    ' 文字色
                    .ForeColor = Color.Black
                    ' 背景色
                    .BackColor = Color.FromArgb(230, 240, 250)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.MidnightBlue
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(220, 220, 255)
                End With
                Me.RowHeadersDefaultCellStyle = styleHeader
                Me.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single ' 罫線設定

                Me.ColumnHeadersDefaultCellStyle = styleHeader
                Me.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single ' 罫線設定

                ' 通常色
                With styleRow
                    ' 文字色
                    .ForeColor = Color.Black
                    ' 背景色
                    .BackColor = Color.FromArgb(250, 250, 250)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.MidnightBlue
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(220, 220, 255)
                End With
                Me.RowsDefaultCellStyle = styleRow
                ' 縞色
                With styleRowAdv
                    ' 文字色
                    .ForeColor = Color.Black
                    ' 背景色
                    .BackColor = Color.FromArgb(236, 254, 233)
                    ' 選択時の文字色
                    .SelectionForeColor = Color.MidnightBlue
                    ' 選択色
                    .SelectionBackColor = Color.FromArgb(220, 220, 255)
                End With

                Me.AlternatingRowsDefaultCellStyle = styleRowAdv

                ' 背景色/全体の背景色
                Me.BackgroundColor = Color.FromArgb(0, 27, 47)

                ' 背景色/全体の表計算ライン
                Me.GridColor = Color.Lime

                ' 文字の周りのサイズ
                Me.DefaultCellStyle.Padding = New Padding(1)
                ' ウィンドウサイズ変更時に行サイズも自動調整する
                Me.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                ' 自動幅設定
                Me.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None

        End Select
    End Sub

    ''' <summary>
    ''' 列を右に隙間なくする
    ''' </summary>
    Private Sub resizeLastCell()
        ' 最終列を右に隙間なく詰める
        If Me.Columns.Count > 0 Then
            ' Resetting the minimum first lets the column shrink when its content has narrowed
            ' since the last call. DisplayedCells then sizes it to the content of the visible
            ' cells.
            Me.Columns(Me.Columns.Count - 1).MinimumWidth = 5
            Me.Columns(Me.Columns.Count - 1).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            ' That content width becomes the floor, and Fill then stretches the column over any
            ' width left at the grid's right edge. For example, if content needs 80 pixels and 150
            ' are free, the column grows to 150. If only 60 are free, it stays at 80 and the
            ' columns overflow the grid.
            Me.Columns(Me.Columns.Count - 1).MinimumWidth = Me.Columns(Me.Columns.Count - 1).Width
            ' A column's own AutoSizeMode takes precedence over the grid-wide AutoSizeColumnsMode
            ' set by the theme, so the last column fills even under AllCells.
            Me.Columns(Me.Columns.Count - 1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+V で貼り付け
    ''' </summary>
    Private Sub MST_USERDataGridView_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' e.Control is True whenever Ctrl is held, so Ctrl+Shift+V and Ctrl+Alt+V also paste.
        If e.Control And e.KeyCode = Keys.V Then
            Me.Paste()
        End If
    End Sub
    ' 貼り付け処理はモジュールに委譲
    ' ZalmenexDataGridViewPaste.vb
    ''' <summary>
    ''' クリップボードデーター貼り付け
    ''' </summary>
    Private Sub Paste()
        ' A new helper is created for each call. Its ChangeRowsCount is read after Paste to fill
        ' the event args.
        Dim pasteLogic As New ZalmenexDataGridViewPaste
        Dim resultCode As ZalmenexDataGridViewPaste.PasteResult
        Dim targetRowIndex As Integer
        ' Whole-row selection takes priority: the paste starts at the first entry of SelectedRows
        ' and no column index is passed. Otherwise the last entry of SelectedCells supplies both
        ' the start row and the start column.
        If Me.SelectedRows.Count > 0 Then
            ' --- 行選択の場合 ---
            targetRowIndex = Me.SelectedRows(0).Index ' 選択行index
            resultCode = pasteLogic.Paste(Me.DataSource, targetRowIndex, Me.Columns)
        ElseIf Me.SelectedCells.Count > 0 Then
            ' --- セル選択の場合 ---
            Dim count As Integer = Me.SelectedCells.Count
            ' 選択行index(最後の選択セル)
            targetRowIndex = Me.SelectedCells(count - 1).RowIndex
            resultCode = pasteLogic.Paste(Me.DataSource, Me.SelectedCells(count - 1).RowIndex, Me.Columns, Me.SelectedCells(count - 1).ColumnIndex)
        End If
        '   --- イベント通知 ---
        Dim e As New ZalmenexDataGridViewPasteEventArgs
        '   - 結果コード
        e.ResultCode = resultCode
        '   - 対象行を選択するためにindex
        e.SelectedRowIndex = targetRowIndex
        '   - 追加された行数
        e.ChangeRowsCount = pasteLogic.ChangeRowsCount
        If resultCode = ZalmenexDataGridViewPaste.PasteResult.OK Then
            ' The sender passed to handlers is the PasteResult value, not this grid. The EventArgs
            ' is a ZalmenexDataGridViewPasteEventArgs that handlers must cast to.
            RaiseEvent PasteEnd(resultCode, e)
        Else
            RaiseEvent PasteError(resultCode, e)
        End If
        '   --- 列幅を自動調整 ---
        Me.AutoResizeColumns()
    End Sub

#End Region

#Region " クリック処理 "
    ''' <summary>
    ''' クリック処理
    ''' </summary>
    Private Sub ZalmenexDataGridView_CellMouseClick(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
        Handles Me.CellMouseClick

        ' 左クリックの場合
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.clickLeftButton(e)
        End If

        ' 右クリックのとき
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Me.clickRightButton(e)
        End If
    End Sub

    ''' <summary>
    ''' 左クリック
    ''' </summary>
    ''' <param name="e"></param>
    Private Sub clickLeftButton(ByVal e As DataGridViewCellMouseEventArgs)

        ''　左上の列名と行名の交わるセルがクリックされた時
        If e.RowIndex < 0 And e.ColumnIndex < 0 Then
            ' 何もしない
            Return
        End If

        ' ヘッダー部がクリックされた時、ソート処理
        If e.RowIndex < 0 Then
            ' Header clicks are the only path to sorting, because OnPaint switched sortable
            ' columns to Programmatic.
            Me.sortData(e.ColumnIndex)
            Return
        End If

        ' 行番号部がクリックされた時
        If e.ColumnIndex < 0 Then
            ' Left clicks on row headers and data cells keep the grid's default selection
            ' behavior; nothing extra is done.
            Return
        End If

    End Sub

    ''' <summary>
    ''' 右クリック時、コンテキストメニューを表示
    ''' </summary>
    ''' <param name="e"></param>
    Private Sub clickRightButton(ByVal e As DataGridViewCellMouseEventArgs)
        ' Top-left corner: selects every cell and passes True, so Delete can be offered.
        If e.RowIndex < 0 And e.ColumnIndex < 0 Then
            Me.SelectAll()
            Me.showContextMenu(True)
            Return
        End If

        ' Column headers get no menu on right click.
        If e.RowIndex < 0 Then
            Return
        End If

        ' 行選択処理
        If e.ColumnIndex < 0 Then
            ' Right-clicking a row that is already selected keeps the whole multi-row selection,
            ' so the menu acts on all of it. Otherwise the selection becomes just that row.
            If Me.Rows(e.RowIndex).Selected = False Then
                Me.ClearSelection()
                Me.Rows(e.RowIndex).Selected = True
            End If
            Me.showContextMenu(True)
            Return
        End If

        ' セル選択処理
        If Me(e.ColumnIndex, e.RowIndex).Selected = False Then
            Me.ClearSelection()
            Me(e.ColumnIndex, e.RowIndex).Selected = True
        End If
        Me.showContextMenu(False)

    End Sub

#End Region

#Region " ソート処理 "
    ''' <summary> ソート処理 </summary>
    ''' <param name="columnIndex"></param>
    Private Sub sortData(ByVal columnIndex As Integer)

        '   一度でもエラーがあるデータがあればソート不能にする
        Dim hasNotError As Boolean = True
        ' The sort is skipped silently when the column is NotSortable or when any row has
        ' ErrorText.
        If Me.Columns(columnIndex).SortMode = DataGridViewColumnSortMode.NotSortable Then
            hasNotError = False
        End If
        If hasNotError = True Then
            ' Scans every row, so one row with error text blocks sorting on every column.
            For Each row As DataGridViewRow In Me.Rows
                If Not String.IsNullOrEmpty(row.ErrorText) Then
                    '　エラー文字列が1つでも空でない場合
                    hasNotError = False
                End If
            Next
        End If

        If hasNotError = True Then
            Dim clm As DataGridViewColumn = Me.Columns(columnIndex)
            Dim order As ListSortDirection

            ' Clicking the column already sorted ascending gives descending, and any other state
            ' of that column gives ascending. A different column always starts ascending. For
            ' example, clicking A, A, A and then B gives ascending, descending, ascending, then
            ' ascending on B.
            If IsNothing(Me.SortedColumn) = False AndAlso _
                clm.Index = Me.SortedColumn.Index Then

                ' 前回と同じ列を押された
                If Me.SortOrder = Windows.Forms.SortOrder.Ascending Then
                    ' 前回昇順なら、今回は降順にする
                    order = System.ComponentModel.ListSortDirection.Descending
                Else
                    ' 前回降順なら、今回は昇順にする
                    order = System.ComponentModel.ListSortDirection.Ascending
                End If
            Else
                ' 新しい列を押された(NULL)
                ' 最初は昇順にする
                order = System.ComponentModel.ListSortDirection.Ascending
            End If

            ' ソート時、自動リサイズ機能を停止
            Me.isAutoResize = False
            ' Because isAutoResize is False while Sort runs, a DataBindingComplete raised during
            ' the sort leaves column widths alone.
            Me.Sort(clm, order)
            Me.isAutoResize = True

        End If
    End Sub

#End Region

#Region " エラー処理 "
    ''' <summary> CellValueChangedイベント </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnCellValueChanged(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' Every committed value change re-fits the last column, because its content width may have
        ' changed.
        MyBase.OnCellValueChanged(e)

        ' 右列の隙間なしメソッドの呼び出し
        Me.resizeLastCell()

    End Sub

#End Region

#Region " コンテキストメニュー "
    ''' <summary>
    ''' コンテキストメニューを表示
    ''' </summary>
    Private Sub showContextMenu(ByVal isLine As Boolean)

        ' 読み込みモードの場合、"貼り付け"を消す
        If Me.ReadOnly = True Then
            ' 表示停止
            Me.ctxMenu.Items("ctxMenuPaste").Visible = False
        Else
            ' クリップボードの中身があれば貼り付けを有効にする
            If String.IsNullOrEmpty(Clipboard.GetText.Trim) = True Then
                ' Paste is enabled only when the clipboard holds text that is not all whitespace.
                ' Non-text clipboard data leaves it disabled.
                Me.ctxMenu.Items("ctxMenuPaste").Enabled = False
            Else
                Me.ctxMenu.Items("ctxMenuPaste").Enabled = True
            End If
        End If

        ' 行選択状態の場合、"削除"を表示
        Me.ctxMenu.Items("ctxMenuDelete").Visible = isLine
        ' Delete is shown only for row and select-all menus, and only when AllowUserToDeleteRows
        ' is True.
        If Me.AllowUserToDeleteRows = False Then
            Me.ctxMenu.Items("ctxMenuDelete").Visible = False
        End If

        ' MousePosition is in screen coordinates, so the menu opens at the cursor.
        Me.ctxMenu.Show(MousePosition)
    End Sub

    ''' <summary>
    ''' メニュー：Copy（クリップボードにコピー）
    ''' </summary>
    Private Sub ctxMenuCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctxMenuCopy.Click
        ' Copies the current selection in the format the grid's ClipboardCopyMode produces.
        Clipboard.SetDataObject(Me.GetClipboardContent())
    End Sub

    ''' <summary>
    ''' メニュー：Paste（クリップボードから貼り付け）
    ''' </summary>
    Private Sub ctxMenuPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctxMenuPaste.Click
        ' Uses the same Paste path as Ctrl+V, so the same PasteEnd or PasteError event fires.
        Me.Paste()
    End Sub

    ''' <summary>
    ''' メニュー：Delete（消去）
    ''' </summary>
    Private Sub ctxMenuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctxMenuDelete.Click
        ' Acts only on whole-row selections; a selection of cells deletes nothing.
        If Me.SelectedRows.Count = 0 Then Return
        Dim selIndex As Integer = Me.SelectedRows(0).Index
        For Each row As DataGridViewRow In Me.SelectedRows
            ' The uncommitted new row cannot be removed, so it is skipped.
            If row.IsNewRow = False Then
                Me.Rows.RemoveAt(row.Index)
            End If
        Next
        Me.ClearSelection()

    End Sub

#End Region

    ''' <summary>
    ''' 自動リサイズ時の処理
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnAutoSizeChanged(ByVal e As System.EventArgs)
        ' Only forwards to the base class, which raises AutoSizeChanged.
        MyBase.OnAutoSizeChanged(e)

    End Sub

    ''' <summary>
    ''' リサイズ時の処理
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        ' Keeps the last column filling the grid as the control changes size.
        MyBase.OnResize(e)

        ' 列幅ぴったり
        Me.resizeLastCell()

    End Sub

    ''' <summary>
    ''' セルの値をコミット前に入力検証する
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnCellValidating(ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)
        ' Adds no validation of its own. Handlers attached to CellValidating still run through the
        ' base call.
        MyBase.OnCellValidating(e)

    End Sub

    ''' <summary>
    ''' データソースがセットされた時の処理
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnDataBindingComplete(ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
        MyBase.OnDataBindingComplete(e)

        ' 列幅の自動調整
        If Me.isAutoResize Then
            ' Re-fits all columns to their content after each binding, unless sortData has turned
            ' isAutoResize off for a sort in progress.
            Me.AutoResizeColumns()
        End If
    End Sub

    ''' <summary>
    ''' 行エラーの状態が変化したときのイベント
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnRowErrorTextChanged(ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        ' Row ErrorText is what sortData checks before it allows a sort. This override adds
        ' nothing to the base handling.
        MyBase.OnRowErrorTextChanged(e)

    End Sub

    ''' <summary>
    ''' セルエラーの状態が変化したときのイベント
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnCellErrorTextChanged(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' sortData checks only row ErrorText, not cell error text. This override only forwards to
        ' the base class.
        MyBase.OnCellErrorTextChanged(e)

    End Sub
End Class
