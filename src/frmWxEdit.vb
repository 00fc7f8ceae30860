Option Strict Off
Option Explicit On

''' <summary>
''' Editor of the weather stations file wxstn.dat, one station a line "name latitude longitude
''' elevation". It is frmTarEdit on another file.
''' </summary>
Friend Class frmWxEdit
    Inherits frmTarEdit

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
        DataFile = "wxstn.dat"
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmWxEdit
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Shadows Property DefInstance() As frmWxEdit
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmWxEdit()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmWxEdit)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

End Class
