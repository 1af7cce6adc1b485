Namespace Global.MyBaseForms
    ''' <summary>
    ''' The base form that every form of the program inherits.
    ''' </summary>
    Public Class frmBaseForm
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
