' Builds the question "How would you like to <verb> a/an <adjective> <noun>?" from three text
' boxes and shows it in an output box, which is cleared whenever any input box gains focus. A
' shared default instance is kept: DefInstance creates a form when none exists or the current one
' is disposed, and the constructor registers that form.
Partial Friend Class form1
    Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		' Only a form created while no default exists is registered; later instances leave it
		' unchanged.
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
	Private Shared m_vb6FormDefInstance As form1
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As form1
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag tells the constructor to take this new form as the default instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New form1
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As form1)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 

    Dim art As String

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New form1())
    End Sub

    Private Sub cmdInsult_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInsult.Click

        ' Only the first character of the adjective is tested, ignoring case: "Ugly" gives "an",
        ' "big" gives "a", and an empty adjective gives "a".
        If LCase(Microsoft.VisualBasic.Left(txtA.Text, 1)) = "a" Or LCase(Microsoft.VisualBasic.Left(txtA.Text, 1)) = "e" Or LCase(Microsoft.VisualBasic.Left(txtA.Text, 1)) = "i" Or LCase(Microsoft.VisualBasic.Left(txtA.Text, 1)) = "o" Or LCase(Microsoft.VisualBasic.Left(txtA.Text, 1)) = "u" Then
            art = "an"
        Else
            art = "a"
        End If

        txtOut.Text = "How would you like to " & txtV.Text & " " & art & " " & txtA.Text & " " & txtN.Text & "?"
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        End
    End Sub

    Private Sub txtA_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtA.Enter
        txtOut.Text = ""

    End Sub

    Private Sub txtV_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtV.Enter
        txtOut.Text = ""
    End Sub

    Private Sub txtN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtN.Enter
        txtOut.Text = ""
    End Sub
End Class
