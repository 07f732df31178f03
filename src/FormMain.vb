''' <summary>
''' Shows a tool strip whose texts come from the resource set named by the saved language setting.
''' Load fills the language combo from eLingue, selects the saved value, hooks the change handler
''' only afterwards, then loads the texts. A user's choice goes through SetLingua, and on success
''' the texts are reloaded. Instructions and About open through Start inside Using, so each form is
''' disposed after Start returns.
''' </summary>
Public Class FormMain

    Private resourceManager As Resources.ResourceManager

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        tscLingua.ComboBox.DisplayMember = colDescrizione
        tscLingua.ComboBox.ValueMember = colValore
        tscLingua.ComboBox.DataSource = EnumToDatatable(GetType(eLingue))
        ' Enum.Parse throws if the saved text is not an eLingue member name.
        tscLingua.ComboBox.SelectedValue = [Enum].Parse(GetType(eLingue), My.Settings.Lingua)
        ' Only the user's choices from here on, not the filling above, go through SetLingua.
        AddHandler tscLingua.SelectedIndexChanged, AddressOf tscLingua_SelectedIndexChanged

        CaricaLingua()
    End Sub

    Private Sub CaricaLingua()

        ' For example, "EN" gives the base name ProductName & ".EN", looked up in this assembly.
        resourceManager = New Resources.ResourceManager(Application.ProductName & "." & My.Settings.Lingua, GetType(FormMain).Assembly)

        tsbInstruction.Text = resourceManager.GetString("tsbInstruction")
        tsbAbout.Text = resourceManager.GetString("tsbAbout")
        tslLingua.Text = resourceManager.GetString("tslLingua")
    End Sub

    Private Sub tscLingua_SelectedIndexChanged(sender As Object, e As EventArgs)
        If SetLingua(tscLingua.ComboBox.SelectedValue) Then
            CaricaLingua()
        Else
            ' The message comes from the previous language's resources, because CaricaLingua did
            ' not run.
            MessageBox.Show(resourceManager.GetString("msgErroreLingua"), Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub tsbInstruction_Click(sender As Object, e As EventArgs) Handles tsbInstruction.Click
        Using frm As New FormInstruction()
            frm.Start()
        End Using
    End Sub

    Private Sub tsbAbout_Click(sender As Object, e As EventArgs) Handles tsbAbout.Click
        Using frm As New FormAbout()
            frm.Start()
        End Using
    End Sub

End Class
