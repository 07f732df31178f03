''' <summary>
''' A fixed-size dialog that Start fills with localized title and instruction text before showing it
''' modally.
''' </summary>
Public Class FormInstruction

    Public Sub New()
        InitializeComponent()

        MinimumSize = Size
        MaximumSize = Size
    End Sub

    Public Sub Start()

        CaricaLingua()

        ShowDialog()
    End Sub

    Private Sub CaricaLingua()

        Dim resourceManager As Resources.ResourceManager
        ' The resource set is named after the product plus the saved language code, and is looked
        ' up in FormMain's assembly.
        resourceManager = New Resources.ResourceManager(Application.ProductName & "." & My.Settings.Lingua, GetType(FormMain).Assembly)


        Text = resourceManager.GetString("tsbInstruction")


        lblInfo.Text = resourceManager.GetString("lblInfo")


    End Sub

End Class
