Partial Class frmCustomerDetail
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents Rose_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ugCustomerSearch As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Rose_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Wood_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
#End Region

End Class
