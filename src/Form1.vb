Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Friend Class Form1
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		' A form built inside DefInstance's getter registers itself here; otherwise only the entry
		' point's declaring type claims the slot, and any reflection failure is swallowed.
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
	Private Shared m_vb6FormDefInstance As Form1
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As Form1
		Get
			' Recreates the form once it has been disposed, so the getter returns a usable
			' instance.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Form1()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
	Dim rate, hours, tax, gross, net, overtime As Single

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1())
    End Sub


    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Empty or non-numeric Hours or Rate leaves the results empty; Option Strict Off lets numeric text convert implicitly to Single.
        If Not IsNumeric(txtr.Text) Or Not IsNumeric(txth.Text) Then Exit Sub
        rate = txtr.Text
        hours = txth.Text
        ' Example: 45 hours at rate 10 gives overtime 1.5*5*10=75 plus 400, so gross 475, tax 95,
        ' net 380.
        If hours > 40 Then
            overtime = 1.5 * (hours - 40) * rate
            gross = overtime + 40 * rate
        Else
            gross = hours * rate
        End If
        tax = 0.2 * gross
        net = gross - tax
        txtg.Text = gross
        txtt.Text = tax
        txtn.Text = net
    End Sub

    Private Sub txth_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txth.Enter
        txtg.Text = ""
        txtt.Text = ""
        txtn.Text = ""
    End Sub

    Private Sub txtr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtr.Enter
        txtg.Text = ""
        txtt.Text = ""
        txtn.Text = ""
    End Sub
End Class
