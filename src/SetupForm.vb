' Designer-generated partial Windows Forms form holding a component container, a public tooltip
' and a private Boolean flag.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class SetUp
	Inherits System.Windows.Forms.Form
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As ToolTip
    Private messageshown As Boolean
End Class
