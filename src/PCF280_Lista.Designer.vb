Partial Class PCF280_Lista
    Inherits System.Windows.Forms.Form

    Friend WithEvents _Teste2_Toolbars_Dock_Area_Left As Global.Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Right As Global.Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents MainMenu02 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents eBar As PureComponents.Navigator.Navigator
    Friend WithEvents Group1 As PureComponents.Navigator.Group
    Friend WithEvents Group2 As PureComponents.Navigator.Group
    Friend WithEvents Group3 As PureComponents.Navigator.Group
    Friend WithEvents Group4 As PureComponents.Navigator.Group
    Friend WithEvents Group5 As PureComponents.Navigator.Group
    Friend WithEvents Group6 As PureComponents.Navigator.Group
    Friend WithEvents Group7 As PureComponents.Navigator.Group
    Friend WithEvents Group8 As PureComponents.Navigator.Group
    Friend WithEvents Group9 As PureComponents.Navigator.Group
    Friend WithEvents Node2 As PureComponents.Navigator.Node
    Friend WithEvents Node3 As PureComponents.Navigator.Node
    Friend WithEvents Node4 As PureComponents.Navigator.Node
    Friend WithEvents Node5 As PureComponents.Navigator.Node
End Class
