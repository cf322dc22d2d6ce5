' Lets the user build a SQL Server connection string with the ConnectionUI control and accepts it
' only after a connection check succeeds. The constructor ties the control to one
' connection-properties object. The Load handler lays out the control together with Advanced and
' Test Connection buttons. The Advanced button, the ConnectionString property and both checks all
' work on that same object. On OK, a string that connects is passed to the configure form and the
' dialog returns OK.
Imports Microsoft.Data.ConnectionUI

Public Class frm_sql_dialog
    ''' <summary>
    ''' This is the single instance edited by the UI control, the advanced property grid and the
    ''' ConnectionString property.
    ''' </summary>
    Private cp As SqlFileConnectionProperties
    Private uic As SqlConnectionUIControl
    ''' <summary>
    ''' This is the form that receives the accepted connection string through
    ''' set_sql_connection_string.
    ''' </summary>
    Private _frm_configure_pc As frm_configure_pc
    Public Sub New(ByVal frm_configure_pc As frm_configure_pc)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _frm_configure_pc = frm_configure_pc


        cp = New SqlFileConnectionProperties()

        uic = New SqlConnectionUIControl()
        ' Binds the control to cp so its edits land in cp. This must happen before Load calls
        ' LoadProperties.
        uic.Initialize(cp)
    End Sub

    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = value
        End Set
    End Property


    ''' <summary>
    ''' Reads and writes straight through cp's builder, so the value reflects whatever the control
    ''' or property grid last changed.
    ''' </summary>
    Public Property ConnectionString() As String
        Get
            Return cp.ConnectionStringBuilder.ConnectionString
        End Get
        Set(ByVal value As String)
            cp.ConnectionStringBuilder.ConnectionString = value
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Cursor.Current = Cursors.WaitCursor
        ' Drops the "User Instance" key, so it is never part of the string that is checked and
        ' saved.
        cp.Remove("User Instance")
        ' If the check fails, the dialog stays open with no result set, and the configure form is
        ' not updated.
        If is_connection_string_able_to_connect_to_db(Me.ConnectionString) = True Then
            _frm_configure_pc.set_sql_connection_string(Me.ConnectionString)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MsgBox("The application can not connect to the database with the chosen connection string. Please verify that the configuration settings are correct.")
        End If
        ' This line runs on both branches, so the wait cursor is always reset.
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dialog1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Padding = New Padding(5)
        ' Set up the buttons
        Dim adv As New Button()
        Dim connect As New Button()

        ' put user control at the top of the form
        uic.LoadProperties()
        uic.Dock = DockStyle.Top
        uic.Parent = Me

        ' Set the form's Minimum Size (Provided by user control)
        ClientSize = uic.MinimumSize + New Size(10, adv.Height + 25)
        ' Size includes the window borders, so the form cannot be shrunk below the layout computed
        ' above.
        MinimumSize = Size

        ' Set up the components
        With adv
            .Text = "Advanced"
            .Dock = DockStyle.None
            ' All four buttons sit 10 px below the control. Advanced is at x=5, and Test
            ' Connection is at x=85, past Advanced's default width.
            .Location = New Point(5, uic.Bottom + 10)
            .Anchor = AnchorStyles.Left
            AddHandler .Click, AddressOf Advanced_Click
            .Parent = Me
        End With
        With connect
            .Text = "Test Connection"
            .Width = 100
            .Dock = DockStyle.None
            .Location = New Point(85, uic.Bottom + 10)
            .Anchor = AnchorStyles.Left
            AddHandler .Click, AddressOf Test_Click
            .Parent = Me
        End With

        OK_Button.Top = uic.Bottom + 10
        Cancel_Button.Top = uic.Bottom + 10
    End Sub

    Private Sub Advanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A throwaway form shows every property of cp for direct editing. ShowDialog blocks until
        ' it closes, and then the form is disposed.
        Dim f As New Form()
        With New PropertyGrid()
            .SelectedObject = cp
            .Dock = DockStyle.Fill
            .Parent = f
            f.ShowDialog()
            f.Dispose()
        End With
    End Sub

    Private Sub Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cp.Remove("User Instance")
        ' Unlike OK, the test also strips "Connect Timeout" before checking.
        cp.Remove("Connect Timeout")
        If is_connection_string_able_to_connect_to_db(cp.ConnectionStringBuilder.ConnectionString) = True Then
            MsgBox("Test connection succeeded.")
        Else
            MsgBox("Test connection failed.")
        End If
    End Sub

End Class
