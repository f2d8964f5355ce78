' Declares the controls of a Windows Forms form (a button, a tooltip and many labels, some
' gathered into label arrays) and gives the form one shared default instance. DefInstance builds
' the form on first read, or anew once the previous one has been disposed, and hands back that
' same object on every later read; the setter replaces it outright.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class TestTransfoHT
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Command1 As System.Windows.Forms.Button
    Friend WithEvents _Label1_21 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents _Label1_20 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents _Label1_19 As System.Windows.Forms.Label
    Friend WithEvents _Label1_18 As System.Windows.Forms.Label
    Friend WithEvents _Label1_17 As System.Windows.Forms.Label
    Friend WithEvents _Label1_16 As System.Windows.Forms.Label
    Friend WithEvents _Label1_15 As System.Windows.Forms.Label
    Friend WithEvents _Label1_14 As System.Windows.Forms.Label
    Friend WithEvents _Label1_13 As System.Windows.Forms.Label
    Friend WithEvents _Label1_10 As System.Windows.Forms.Label
    Friend WithEvents _Label1_0 As System.Windows.Forms.Label
    Friend WithEvents _Label1_11 As System.Windows.Forms.Label
    Friend WithEvents _Label1_8 As System.Windows.Forms.Label
    Friend WithEvents _Label1_12 As System.Windows.Forms.Label
    Friend WithEvents _Label1_9 As System.Windows.Forms.Label
    Friend WithEvents _Label1_3 As System.Windows.Forms.Label
    Friend WithEvents _Label1_2 As System.Windows.Forms.Label
    Friend WithEvents _Label1_1 As System.Windows.Forms.Label
    Friend WithEvents _Label1_7 As System.Windows.Forms.Label
    Friend WithEvents _Label1_6 As System.Windows.Forms.Label
    Friend WithEvents _Label1_5 As System.Windows.Forms.Label
    Friend WithEvents _Label1_4 As System.Windows.Forms.Label
    ''' <summary>
    ''' LabelArray from the VB6 compatibility library groups labels so they can be reached by index.
    ''' </summary>
    Friend WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Tap As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region 
    Private Shared m_vb6FormDefInstance As TestTransfoHT
    ''' <summary>
    ''' True only while the getter is running the constructor. It has no Try/Finally, so if the
    ''' constructor throws, the flag stays True.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Public Shared Property DefInstance() As TestTransfoHT
        Get
            ' A disposed form cannot be shown again, so a disposed instance is treated the same as
            ' none and a fresh form is created.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New TestTransfoHT()
                m_InitializingDefInstance = False
            End If
            ' In VB, assigning to the property's own name sets the value the getter returns.
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As TestTransfoHT)
            ' Assigning Nothing makes the next read build a new form.
            m_vb6FormDefInstance = Value
        End Set
    End Property
End Class
