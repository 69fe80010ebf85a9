''' <summary>
''' Hosts a list-details view and an online search view as controls docked to fill TargetPanel, and
''' switches between them by visibility: list details on load and from ViewDetailsButton, search
''' from SearchOnlineButton. Each view is built by its property getter on first access and then
''' kept. Clicking or double-clicking the tray icon brings the window back, and the tray icon is
''' disposed when the form closes.
''' </summary>
Public Class MainForm

    Public Sub New()
        InitializeComponent()
        Application.EnableVisualStyles()
    End Sub

    ' Parts
    Friend ReadOnly Property ListDetailsPart() As ListDetails
        Get
            ' The control is created once, added to TargetPanel and docked to fill it; every later
            ' call returns the same instance.
            If (m_ListDetailsPart Is Nothing) Then

                m_ListDetailsPart = New ListDetails()
                Me.TargetPanel.Controls.Add(m_ListDetailsPart)
                m_ListDetailsPart.Dock = DockStyle.Fill
            End If
            Return m_ListDetailsPart
        End Get
    End Property
    Private m_ListDetailsPart As ListDetails
    Friend ReadOnly Property SearchOnlinePart() As SearchOnline
        Get
            ' Same lazy pattern as ListDetailsPart, so both views fill the same area and only
            ' visibility decides which one shows.
            If (m_SearchOnlinePart Is Nothing) Then

                m_SearchOnlinePart = New SearchOnline()
                Me.TargetPanel.Controls.Add(m_SearchOnlinePart)
                m_SearchOnlinePart.Dock = DockStyle.Fill
            End If
            Return m_SearchOnlinePart
        End Get
    End Property
    Private m_SearchOnlinePart As SearchOnline

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowListDetailsPart()
    End Sub

    Private Sub NotifyIcon1_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles NotifyIcon1.Click

        RestoreWindow()
    End Sub

    Private Sub NotifyIcon1_DoubleClick(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles NotifyIcon1.DoubleClick
        RestoreWindow()
    End Sub

    Private Sub ViewDetailsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewDetailsButton.Click
        ShowListDetailsPart()
    End Sub

    Private Sub SearchOnlineButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchOnlineButton.Click
        ShowSearchOnlinePart()
    End Sub

    ''' <summary>
    ''' Both tray icon handlers use this: Normal state undoes minimizing, and Visible brings back a
    ''' window that was hidden.
    ''' </summary>
    Private Sub RestoreWindow()
        Me.WindowState = FormWindowState.Normal
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' The other view is hidden first and this one shown after, so only the chosen view is left
    ''' visible.
    ''' </summary>
    Friend Sub ShowListDetailsPart()
        If (Not Me.SearchOnlinePart Is Nothing) Then
            Me.SearchOnlinePart.Visible = False
        End If
        Me.ListDetailsPart.Visible = True
    End Sub

    Friend Sub ShowSearchOnlinePart()
        If (Not Me.ListDetailsPart Is Nothing) Then
            Me.ListDetailsPart.Visible = False
        End If
        Me.SearchOnlinePart.Visible = True
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("Are you sure you want to exit My DVD Album?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            Me.Close()
        End If
    End Sub


    Private Sub MainForm_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Under Mono the tray icon is taken down while the window still stands; left to the form's
        ' Dispose, its finalizer calls the closed X display at exit, which crashes or hangs the program.
        Me.NotifyIcon1.Dispose()
    End Sub

    Private Sub HelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpAbout.Click
        ' The My.Forms default instance is used, so repeated clicks reuse one About window while
        ' it stays open.
        My.Forms.HelpAbout.Show()
    End Sub
End Class
