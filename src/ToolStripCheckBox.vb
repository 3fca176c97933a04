Imports System.Windows.Forms.Design

''' <summary>
''' A CheckBox hosted in a ToolStrip: the progress boxes C1..C20 of the exercise forms.
''' </summary>
<ToolStripItemDesignerAvailability(ToolStripItemDesignerAvailability.ToolStrip)>
Public Class ToolStripCheckBox
    Inherits ToolStripControlHost

    Public Sub New()
        ' The base host wraps a new CheckBox, which becomes the Control that CheckBoxControl casts
        ' back.
        MyBase.New(New CheckBox())
        ' Transparent so the tool strip's background shows behind the box.
        CheckBoxControl.BackColor = Color.Transparent
    End Sub

    Public ReadOnly Property CheckBoxControl() As CheckBox
        Get
            ' The cast holds because the constructor always hosts a CheckBox.
            Return CType(Control, CheckBox)
        End Get
    End Property

    Public Property Checked() As Boolean
        Get
            Return CheckBoxControl.Checked
        End Get
        Set(ByVal value As Boolean)
            CheckBoxControl.Checked = value
        End Set
    End Property

    ''' <summary>
    ''' Enables only the hosted box; the host item's own Enabled is left as it is.
    ''' </summary>
    Public Property ToolStripCheckBoxEnabled() As Boolean
        Get
            Return CheckBoxControl.Enabled
        End Get
        Set(ByVal value As Boolean)
            CheckBoxControl.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Overridden so the check box draws the item's text as its label.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return CheckBoxControl.Text
        End Get
        Set(ByVal value As String)
            CheckBoxControl.Text = value
        End Set
    End Property
End Class
