Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmCalculations
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmCalculations
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As frmCalculations
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag makes the constructor store this new form as the default instance.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmCalculations()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmCalculations)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub cmdCalculationsOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalculationsOK.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    
    Private Sub frmCalculations_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancelling the close keeps the form alive so the default instance can be shown again;
        ' the window is only hidden. A modal dialog is only hidden by its close anyway, and
        ' leaving the program is not stopped.
        If Me.Modal OrElse (TypeOf e Is FormClosingEventArgs AndAlso CType(e, FormClosingEventArgs).CloseReason = CloseReason.ApplicationExitCall) Then Exit Sub
        e.Cancel = True
        Me.Hide()
    End Sub
    
    Private Sub frmCalculations_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opacity stays at 1 when the OS version string contains any of these three versions;
        ' InStr matches them anywhere in the text.
        If InStr(Environment.OSVersion.ToString, "4.10") = 0 And InStr(Environment.OSVersion.ToString, "5.0.2195") = 0 And InStr(Environment.OSVersion.ToString, "4.90") = 0 Then
            Me.Opacity = 0.91
        End If
        ' The file must sit beside the executable.
        RichTextBox1.LoadFile(Application.StartupPath & "\" & "Uranium.rtf", RichTextBoxStreamType.RichText)
    End Sub
End Class
