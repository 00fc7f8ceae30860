''' <summary>
''' A small form that shows release information: on load it turns the executable's build number into
''' a release date for a label, and its close button closes it. The shared DefInstance property
''' hands out one reusable instance.
''' </summary>
Friend Class pfashelp
    Inherits System.Windows.Forms.Form

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As pfashelp
    Private Shared m_InitializingDefInstance As Boolean

    Public Shared Property DefInstance() As pfashelp
        Get
            ' Builds a new form when none exists or the last one was disposed, so callers always
            ' get a usable instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New pfashelp()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As pfashelp)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub b_close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_close.Click
        Me.Close()

    End Sub

    Private Sub pfashelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim fvi As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
        Dim dDatetime As Date
        ' The product version's build part counts days after the fixed base date, so a build part
        ' of 100 gives the date 100 days later.
        dDatetime = CDate("01/01/2000").AddDays(CDbl(fvi.ProductBuildPart))

        Label4.Text = "Release date: " & dDatetime.ToString("MMMM d, yyyy") & " ©Contoso Wildland Agency"

    End Sub

End Class
