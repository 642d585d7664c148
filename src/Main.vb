' Declares a Windows Forms window's control fields, a calculation flag and its construction and
' disposal. Each button, label, context menu and menu item is held in a WithEvents field so
' handlers can attach to its events. The constructor only calls InitializeComponent. Dispose
' releases the components container before handing off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means any method with a Handles clause on these fields is bound to whichever
    ''' control instance the field currently holds, so reassigning a field moves those handlers to
    ''' the new control.
    ''' </summary>
    Friend WithEvents b1Copy As System.Windows.Forms.Button
    Friend WithEvents b2Copy As System.Windows.Forms.Button
    Friend WithEvents b4Y As System.Windows.Forms.Button
    Friend WithEvents b4Mo As System.Windows.Forms.Button
    Friend WithEvents b4W As System.Windows.Forms.Button
    Friend WithEvents b4H As System.Windows.Forms.Button
    Friend WithEvents b4D As System.Windows.Forms.Button
    Friend WithEvents b4Mi As System.Windows.Forms.Button
    Friend WithEvents b4S As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents bLicense As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents cmsLicense As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiLBuy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiLInput As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiLRetrieve As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsHelp As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiHHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiHSupport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiHHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiHLatest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiHRecommend As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiHAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lProgress As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents tsmiHFB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiHTwitter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiHGP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' As a Boolean field it starts as False for every new form until code sets it.
    ''' </summary>
    Private _calculating As Boolean 'Flag used to determine if we are within a calculation or not

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base Form's cleanup even if disposing the container throws.
        Try
            ' The container is only disposed on an explicit Dispose call (disposing True) and only
            ' if it was ever created, so a finalizer pass skips it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
