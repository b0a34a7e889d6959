Imports System.Management
Imports System.Math
Imports System.ComponentModel
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private jam As String
    Private menit As String
    Private detik As String


    Private taskmanager As Boolean
    Private regedit As Boolean
    Private cmd As Boolean
    Private folderoption As Boolean
    Private displayproperties As Boolean
    Private controlpanel As Boolean
    Private logoff As Boolean
    Private shutdown As Boolean
    Private run As Boolean
    Private recentdoc As Boolean
    Private desktopitem As Boolean
    Private winkey As Boolean
    Private find As Boolean
    Private hidden As Boolean
    Private fileext As Boolean
    Private helpandsupport As Boolean
    Private taskbarsetting As Boolean
    Private expcontext As Boolean
    Private taskcontext As Boolean
    Private Settinganbyk As Boolean
    Private trayitem As Boolean

    ''' <summary>
    ''' There are 21 of these flags, the same count as the setting Booleans above.
    ''' </summary>
    Private rt1 As Boolean
    Private rt2 As Boolean
    Private rt3 As Boolean
    Private rt4 As Boolean
    Private rt5 As Boolean
    Private rt6 As Boolean
    Private rt7 As Boolean
    Private rt8 As Boolean
    Private rt9 As Boolean
    Private rt10 As Boolean
    Private rt11 As Boolean
    Private rt12 As Boolean
    Private rt13 As Boolean
    Private rt14 As Boolean
    Private rt15 As Boolean
    Private rt16 As Boolean
    Private rt17 As Boolean
    Private rt18 As Boolean
    Private rt19 As Boolean
    Private rt20 As Boolean
    Private rt21 As Boolean

    Private staskmanager As String
    Private sregedit As String
    Private scmd As String
    Private sfolderoption As String
    Private sdisplayproperties As String
    Private scontrolpanel As String
    Private slogoff As String
    Private sshutdown As String
    Private srun As String
    Private srecentdoc As String
    Private sdesktopitem As String
    Private swinkey As String
    Private sfind As String
    Private shidden As String
    Private sfileext As String
    Private shelpandsupport As String
    Private staskbarsetting As String
    Private sexpcontext As String
    Private staskcontext As String
    Private sSettinganbyk As String
    Private jmldisable As String
    Private strayitem As String

    Private jmlreal As String

    Private count As Integer
    ''' <summary>
    ''' Being Integer, these hold at most 2,147,483,647, so a larger value cannot be stored here.
    ''' </summary>
    Private freeram As Integer
    Private totalram As Integer

    ''' <summary>
    ''' Every control field below stays Nothing until InitializeComponent has run, so nothing that
    ''' reads them may run ahead of this call. The debugger steps over this constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False on the finalizer path, where other managed objects may already be
            ' finalized, so the container is touched only on an explicit Dispose. components stays
            ' Nothing when the designer created no non-control components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form still releases its handle and child controls even
            ' when components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
