Partial Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

    Friend WithEvents Teste1 As PureComponents.Navigator.Node
    Friend WithEvents Teste2 As PureComponents.Navigator.Node
    Friend WithEvents Teste3 As PureComponents.Navigator.Node
    Friend WithEvents Teste4 As PureComponents.Navigator.Node
    Friend WithEvents Teste5 As PureComponents.Navigator.Node
    Friend WithEvents Teste6 As PureComponents.Navigator.Node
    Friend WithEvents Teste7 As PureComponents.Navigator.Node
    Friend WithEvents Teste8 As PureComponents.Navigator.Node
    Friend WithEvents Teste9 As PureComponents.Navigator.Node
    Friend WithEvents TesteX As PureComponents.Navigator.Node
    Friend WithEvents TesteY As PureComponents.Navigator.Node
    Friend WithEvents miContaCorr As System.Windows.Forms.MenuItem
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents Group6 As PureComponents.Navigator.Group
    Friend WithEvents Group7 As PureComponents.Navigator.Group
    Friend WithEvents Group8 As PureComponents.Navigator.Group
    Friend WithEvents Group9 As PureComponents.Navigator.Group
    Friend WithEvents TesteA As PureComponents.Navigator.Node
    Friend WithEvents TesteB As PureComponents.Navigator.Node
    Friend WithEvents Node2 As PureComponents.Navigator.Node
    Friend WithEvents Node1 As PureComponents.Navigator.Node
    Friend WithEvents miPending As System.Windows.Forms.MenuItem
End Class
