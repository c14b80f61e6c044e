Partial Public Class Sudoko
    Inherits System.Windows.Forms.Form
#Region "Von Visual Studio generierte Form-Elemente"
#Region " Vom Windows Form Designer generierter Code "


#End Region
#End Region
End Class
