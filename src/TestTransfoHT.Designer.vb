Partial Friend Class TestTransfoHT
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.STAThread()> Public Shared Sub Main()
		System.Windows.Forms.Application.Run(My.Forms.TestTransfoHT)
	End Sub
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
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
    Public WithEvents Check3 As System.Windows.Forms.CheckBox
    Public WithEvents Combo1 As System.Windows.Forms.ComboBox
    Public WithEvents Localisation As System.Windows.Forms.TextBox
    Public WithEvents ContinuBT As System.Windows.Forms.CheckBox
    Public WithEvents ContinuHT As System.Windows.Forms.CheckBox
    Public WithEvents Arcs As System.Windows.Forms.CheckBox
    Public WithEvents JointFut As System.Windows.Forms.CheckBox
    Public WithEvents JointBT As System.Windows.Forms.CheckBox
    Public WithEvents JointHT As System.Windows.Forms.CheckBox
    Public WithEvents PresenceEau As System.Windows.Forms.CheckBox
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents TesteLe As System.Windows.Forms.ComboBox
    Public WithEvents ChemineeBT As System.Windows.Forms.ComboBox
    Public WithEvents Niveau As System.Windows.Forms.ComboBox
    Public WithEvents ChemineeHT As System.Windows.Forms.ComboBox
    Public WithEvents Contaminants As System.Windows.Forms.ComboBox
    Public WithEvents Huile As System.Windows.Forms.ComboBox
    Public WithEvents BPC As System.Windows.Forms.ComboBox
    Public WithEvents Peinture As System.Windows.Forms.ComboBox
    Public WithEvents Designation As System.Windows.Forms.TextBox
    Public WithEvents Numero As System.Windows.Forms.ComboBox
    Public WithEvents Recu As System.Windows.Forms.TextBox
    Public WithEvents Lot As System.Windows.Forms.TextBox
    Public WithEvents Capacitee As System.Windows.Forms.ComboBox
    Public WithEvents L2 As System.Windows.Forms.ComboBox
    Public WithEvents L1 As System.Windows.Forms.ComboBox
    Public WithEvents Primaire As System.Windows.Forms.ComboBox
    Public WithEvents Modele As System.Windows.Forms.TextBox
    Public WithEvents Serie As System.Windows.Forms.TextBox
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Fabricant As System.Windows.Forms.ComboBox
    Public WithEvents Nema As System.Windows.Forms.ComboBox
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents L2PC1 As System.Windows.Forms.TextBox
    Public WithEvents L2R1 As System.Windows.Forms.TextBox
    Public WithEvents L2D1 As System.Windows.Forms.TextBox
    Public WithEvents L2PC2 As System.Windows.Forms.TextBox
    Public WithEvents L2R2 As System.Windows.Forms.TextBox
    Public WithEvents L2D2 As System.Windows.Forms.TextBox
    Public WithEvents L2PC3 As System.Windows.Forms.TextBox
    Public WithEvents L2R3 As System.Windows.Forms.TextBox
    Public WithEvents L2D3 As System.Windows.Forms.TextBox
    Public WithEvents L2PC4 As System.Windows.Forms.TextBox
    Public WithEvents L2R4 As System.Windows.Forms.TextBox
    Public WithEvents L2D4 As System.Windows.Forms.TextBox
    Public WithEvents L2PC5 As System.Windows.Forms.TextBox
    Public WithEvents L2R5 As System.Windows.Forms.TextBox
    Public WithEvents L2D5 As System.Windows.Forms.TextBox
    Public WithEvents _Tap_9 As System.Windows.Forms.Label
    Public WithEvents _Tap_8 As System.Windows.Forms.Label
    Public WithEvents _Tap_7 As System.Windows.Forms.Label
    Public WithEvents _Tap_6 As System.Windows.Forms.Label
    Public WithEvents _Tap_5 As System.Windows.Forms.Label
    Public WithEvents L1D5 As System.Windows.Forms.TextBox
    Public WithEvents L1R5 As System.Windows.Forms.TextBox
    Public WithEvents L1PC5 As System.Windows.Forms.TextBox
    Public WithEvents L1D4 As System.Windows.Forms.TextBox
    Public WithEvents L1R4 As System.Windows.Forms.TextBox
    Public WithEvents L1PC4 As System.Windows.Forms.TextBox
    Public WithEvents L1D3 As System.Windows.Forms.TextBox
    Public WithEvents L1R3 As System.Windows.Forms.TextBox
    Public WithEvents L1PC3 As System.Windows.Forms.TextBox
    Public WithEvents L1D2 As System.Windows.Forms.TextBox
    Public WithEvents L1R2 As System.Windows.Forms.TextBox
    Public WithEvents L1PC2 As System.Windows.Forms.TextBox
    Public WithEvents L1D1 As System.Windows.Forms.TextBox
    Public WithEvents L1R1 As System.Windows.Forms.TextBox
    Public WithEvents L1PC1 As System.Windows.Forms.TextBox
    Public WithEvents _Tap_4 As System.Windows.Forms.Label
    Public WithEvents _Tap_3 As System.Windows.Forms.Label
    Public WithEvents _Tap_2 As System.Windows.Forms.Label
    Public WithEvents _Tap_1 As System.Windows.Forms.Label
    Public WithEvents _Tap_0 As System.Windows.Forms.Label
    Public WithEvents DTRL1 As System.Windows.Forms.GroupBox
#End Region
End Class
