Imports System.Data.SQLite

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing a component throws. Without it,
        ' the base form's own cleanup would be skipped on that path.
        Try
            ' A False value for disposing means the call came from the finalizer, where other
            ' managed objects may already be gone, so components is touched only on an explicit
            ' Dispose. The Nothing check covers a form whose designer created no container-owned
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                ' The container disposes the components added to it, so this one call releases
                ' them all and they need no separate Dispose calls here.
                components.Dispose()
            End If
        Finally
            ' The base form is disposed last, after the components it owns have been released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these controls. WithEvents makes
    ''' any handler declared with a Handles clause on a field attach when the field is assigned and
    ''' detach when it is reassigned or set to Nothing. Until assigned, each field is Nothing.
    ''' </summary>
    Friend WithEvents PanelL01 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The Name, Team, Class, BestLap, LastLapTime and Lap label groups each use the suffixes 11
    ''' through 20, giving ten matching sets. Code that works on one suffix, such as 15, can address
    ''' LabelName15, LabelTeam15, LabelClass15, LabelBestLap15, LabelLastLapTime15 and LabelLap15
    ''' together.
    ''' </summary>
    Friend WithEvents LabelName11 As System.Windows.Forms.Label
    Friend WithEvents LabelName13 As System.Windows.Forms.Label
    Friend WithEvents LabelName15 As System.Windows.Forms.Label
    Friend WithEvents LabelName17 As System.Windows.Forms.Label
    Friend WithEvents LabelName19 As System.Windows.Forms.Label
    Friend WithEvents LabelName12 As System.Windows.Forms.Label
    Friend WithEvents LabelName14 As System.Windows.Forms.Label
    Friend WithEvents LabelName16 As System.Windows.Forms.Label
    Friend WithEvents LabelName18 As System.Windows.Forms.Label
    Friend WithEvents LabelName20 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are declared with odd suffixes first, then even. Field declaration order has no effect
    ''' on layout or z-order, which depend on the order in which the controls are added to their
    ''' parents.
    ''' </summary>
    Friend WithEvents LabelTeam11 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam13 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam15 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam17 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam19 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam12 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam14 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam16 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam18 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Class labels reverse that grouping and list even suffixes first. The order does not matter
    ''' here for the same reason.
    ''' </summary>
    Friend WithEvents LabelClass12 As System.Windows.Forms.Label
    Friend WithEvents LabelClass14 As System.Windows.Forms.Label
    Friend WithEvents LabelClass16 As System.Windows.Forms.Label
    Friend WithEvents LabelClass18 As System.Windows.Forms.Label
    Friend WithEvents LabelClass20 As System.Windows.Forms.Label
    Friend WithEvents LabelClass11 As System.Windows.Forms.Label
    Friend WithEvents LabelClass13 As System.Windows.Forms.Label
    Friend WithEvents LabelClass15 As System.Windows.Forms.Label
    Friend WithEvents LabelClass17 As System.Windows.Forms.Label
    Friend WithEvents LabelClass19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each suffix has three lap labels declared together: BestLap, LastLapTime and Lap. Suffixes
    ''' 12, 14, 16, 18 and 20 come first, then 11 through 19, and each gets one triple.
    ''' </summary>
    Friend WithEvents LabelBestLap12 As System.Windows.Forms.Label
    Friend WithEvents LabelLastLapTime12 As System.Windows.Forms.Label
    Friend WithEvents LabelLap12 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap14 As System.Windows.Forms.Label
    Friend WithEvents LabelLastLapTime14 As System.Windows.Forms.Label
    Friend WithEvents LabelLap14 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap16 As System.Windows.Forms.Label
    Friend WithEvents LabelLastLapTime16 As System.Windows.Forms.Label
    Friend WithEvents LabelLap16 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap18 As System.Windows.Forms.Label
    Friend WithEvents LabelLastLapTime18 As System.Windows.Forms.Label
    Friend WithEvents LabelLap18 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap20 As System.Windows.Forms.Label
    Friend WithEvents LabelLastLapTime20 As System.Windows.Forms.Label
    Friend WithEvents LabelLap20 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap11 As System.Windows.Forms.Label
    Friend WithEvents LabelLastLapTime11 As System.Windows.Forms.Label
    Friend WithEvents LabelLap11 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap13 As System.Windows.Forms.Label
    Friend WithEvents LabelLastLapTime13 As System.Windows.Forms.Label
    Friend WithEvents LabelLap13 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap15 As System.Windows.Forms.Label
    Friend WithEvents LabelLastLapTime15 As System.Windows.Forms.Label
    Friend WithEvents LabelLap15 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap17 As System.Windows.Forms.Label
    Friend WithEvents LabelLastLapTime17 As System.Windows.Forms.Label
    Friend WithEvents LabelLap17 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap19 As System.Windows.Forms.Label
    Friend WithEvents LabelLastLapTime19 As System.Windows.Forms.Label
    Friend WithEvents LabelLap19 As System.Windows.Forms.Label
    ''' <summary>
    ''' The context menu is also WithEvents, so its Opening or other events can bind through Handles
    ''' clauses. The menu appears only after it is assigned to a control's ContextMenuStrip property
    ''' or is shown in code.
    ''' </summary>
    Friend WithEvents ContextMenuStripConfig As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' This is the single menu item declared here. WithEvents lets a Click handler attach to it
    ''' through a Handles clause on ConfigToolStripMenuItem.
    ''' </summary>
    Friend WithEvents ConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
