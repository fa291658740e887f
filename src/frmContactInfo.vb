' Shows contact details in a form that OK closes, and keeps one shared default instance that
' DefInstance creates on first use or recreates after disposal.
Partial Friend Class frmContactInfo
    Inherits System.Windows.Forms.Form

    Private Shared m_vb6FormDefInstance As frmContactInfo
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        ' A new form becomes the default only if none exists and either DefInstance is building it
        ' or its type declares the entry point; a failed entry-point lookup is swallowed, leaving
        ' no default.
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

    Public Shared Property DefInstance() As frmContactInfo
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag is raised only around this construction so the constructor stores the
                ' new form as the default.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmContactInfo()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As frmContactInfo)
            m_vb6FormDefInstance = value
        End Set
    End Property

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        Close()
    End Sub
    Private Sub frmContactInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
