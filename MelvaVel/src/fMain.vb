Imports System.Threading
Imports System.ComponentModel
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects may already be finalized, so components is only touched on an explicit
            ' Dispose. The Nothing check covers a form whose designer never needed to create the
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container also disposes the timers, tooltip, image list and other
                ' non-control components registered in it. Controls are disposed through the
                ' form's own control tree instead.
                components.Dispose()
            End If
        Finally
            ' The base Dispose runs in Finally, so the form's own handle and resources are
            ' released even if disposing the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StartMenuInternetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Dim at class level makes this field Private. It starts at zero for every new instance of the
    ''' form.
    ''' </summary>
    Dim tabs As Integer = 0
    ''' <summary>
    ''' Field initializers run before the body of Sub New, so this is set before InitializeComponent
    ''' creates any control. GetParentPath strips the file name from the executable's full path, so
    ''' C:\Tools\app.exe gives C:\Tools. The result is the folder holding the program, not the
    ''' current working directory, so it stays the same however the program is launched.
    ''' </summary>
    Friend currpath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
    ''' <summary>
    ''' Until they are assigned, tabL and conl hold AnchorStyles.None and wins holds
    ''' FormWindowState.Normal, since these are the zero values of their enums.
    ''' </summary>
    Dim tabL As AnchorStyles
    Dim conl As AnchorStyles
    Dim tabP As Point
    Dim conP As Point
    Dim wins As FormWindowState
    ''' <summary>
    ''' Friend, so other code in the assembly can set it. It is False for every new instance until
    ''' something assigns it.
    ''' </summary>
    Friend quite As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first in the constructor. Until it returns, every WithEvents
    ''' control field above is Nothing, and any code that touches a control before that point throws
    ''' NullReferenceException.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


    End Sub
End Class
