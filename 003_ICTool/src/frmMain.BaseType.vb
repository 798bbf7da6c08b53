Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

End Class
