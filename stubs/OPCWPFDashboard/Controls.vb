' Stand-in for the outside OPCWPFDashboard control library: plain WPF controls
' with only what MainWindow.xaml uses (the classes; it sets none of their members).

Public Class OPCWPFButton
    Inherits Button
End Class

Public Class OPCWPFScrollingText
    Inherits TextBlock
End Class
