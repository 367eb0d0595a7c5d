Partial Class frmUsbUVIOMain
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    Public WithEvents _lblOrder_8 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_7 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_6 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_5 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_4 As System.Windows.Forms.Label
    Public WithEvents _lblPt_3 As System.Windows.Forms.Label
    Public WithEvents lblConf As System.Windows.Forms.Label
    Public WithEvents _lblOrder_3 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_2 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_1 As System.Windows.Forms.Label
    Public WithEvents _lblIO_7 As System.Windows.Forms.Label
    Public WithEvents _lblIO_6 As System.Windows.Forms.Label
    Public WithEvents _lblIO_5 As System.Windows.Forms.Label
    Public WithEvents _lblIO_3 As System.Windows.Forms.Label
    Public WithEvents _lblIO_2 As System.Windows.Forms.Label
    Public WithEvents _lblIO_1 As System.Windows.Forms.Label
    Public WithEvents _lblOrder_0 As System.Windows.Forms.Label
    Public WithEvents Line2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblIO As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblIO2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblION As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblOrder As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblPt As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents optPort As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
#End Region 
End Class
