''' <summary>
''' Empty UserControl; base type and component disposal live in its designer partial.
''' </summary>
Public Class MapOverlay

  <System.Diagnostics.DebuggerNonUserCode()> _
  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call

  End Sub

End Class
