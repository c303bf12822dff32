''' <summary>
''' A Windows Forms form type, visible only within its assembly, with all behavior inherited from
''' Form.
''' </summary>
Friend Class Delay
	Inherits System.Windows.Forms.Form
End Class
