' Holds the designer-managed fields of the baobiao form, along with a SQL Server connection and a
' command that the form's code shares. The fields are labels, buttons, date pickers, grids, rich
' text boxes, browsers and tab pages, which InitializeComponent creates and lays out. Building an
' instance runs the field initializers first, so the connection is built from LoginForm1.yitenconn
' before the constructor body calls InitializeComponent. Dispose releases the designer's component
' container and then hands off to the base form.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class baobiao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls exist only after InitializeComponent returns, so any code added to this
    ''' constructor that touches a control must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, so managed objects such as
        ' the container are left alone. The container can also be Nothing when the designer added
        ' no non-visual components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether disposing is True or False, so the base Form always gets to release its
        ' window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in other parts of this partial class attach to these controls with
    ''' Handles clauses. Friend makes the controls reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents sr6 As System.Windows.Forms.Label
    Friend WithEvents sr7 As System.Windows.Forms.Label
    Friend WithEvents sr8 As System.Windows.Forms.Label
    Friend WithEvents sr9 As System.Windows.Forms.Label
    Friend WithEvents sr10 As System.Windows.Forms.Label
    Friend WithEvents sr11 As System.Windows.Forms.Label
    Friend WithEvents sr12 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents zc1 As System.Windows.Forms.Label
    Friend WithEvents zc2 As System.Windows.Forms.Label
    Friend WithEvents zc3 As System.Windows.Forms.Label
    Friend WithEvents zc5 As System.Windows.Forms.Label
    Friend WithEvents zc4 As System.Windows.Forms.Label
    Friend WithEvents zc6 As System.Windows.Forms.Label
    Friend WithEvents zc7 As System.Windows.Forms.Label
    Friend WithEvents zc8 As System.Windows.Forms.Label
    Friend WithEvents zc9 As System.Windows.Forms.Label
    Friend WithEvents zc10 As System.Windows.Forms.Label
    Friend WithEvents zc11 As System.Windows.Forms.Label
    Friend WithEvents zc12 As System.Windows.Forms.Label
    Friend WithEvents jy12 As System.Windows.Forms.Label
    Friend WithEvents jy11 As System.Windows.Forms.Label
    Friend WithEvents jy10 As System.Windows.Forms.Label
    Friend WithEvents jy9 As System.Windows.Forms.Label
    Friend WithEvents jy8 As System.Windows.Forms.Label
    Friend WithEvents jy7 As System.Windows.Forms.Label
    Friend WithEvents jy6 As System.Windows.Forms.Label
    Friend WithEvents jy5 As System.Windows.Forms.Label
    Friend WithEvents jy3 As System.Windows.Forms.Label
    Friend WithEvents jy2 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents jy1 As System.Windows.Forms.Label
    Friend WithEvents jy4 As System.Windows.Forms.Label
    Friend WithEvents sr1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents rjall As System.Windows.Forms.Button
    Friend WithEvents rjchaxun As System.Windows.Forms.Button
    Friend WithEvents rjrq2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents rjrq1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents rjdgv As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents tuexcel As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents tjxiangmu As System.Windows.Forms.ComboBox
    Friend WithEvents tixing As System.Windows.Forms.TabPage
    Friend WithEvents tx_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents tongji As System.Windows.Forms.Button
    Friend WithEvents tongjitxt As System.Windows.Forms.RichTextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents tx_ce As System.Windows.Forms.RichTextBox
    Friend WithEvents tx_title As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tx_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tx_grid As System.Windows.Forms.DataGridView
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents tx_enddate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents sum As System.Windows.Forms.Label

    ''' <summary>
    ''' This initializer is evaluated each time a baobiao is constructed, before the constructor
    ''' body runs, so LoginForm1.yitenconn must already hold a usable connection string at that
    ''' point. SqlConnection throws ArgumentException on a malformed string, which would stop the
    ''' form from being created. The connection starts closed and must be opened before any command
    ''' uses it.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(LoginForm1.yitenconn)
    ''' <summary>
    ''' Starts with no connection and no command text, so code must set both before executing it.
    ''' </summary>
    Dim cmd As New SqlCommand
End Class
