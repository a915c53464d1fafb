''' <summary>
''' Lets the user choose a default store, box and sale price label and keeps them in My.Settings.
''' Loading fills the lists from the database and GeneralProps, then restores the saved choices.
''' Button10 writes them back and saves them.
''' </summary>
Public Class default_s_b

    Private Sub default_s_b_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ComboBoxData(box_name, "box", "box_name", "box_name like'%%'", "box_name")

        sale_price.Items.Add(DLookup2("General_lbl_sale1", "GeneralProps"))
        sale_price.Items.Add(DLookup2("General_lbl_sale2", "GeneralProps"))
        sale_price.Items.Add(DLookup2("General_lbl_sale3", "GeneralProps"))
        sale_price.Text = DLookup2("General_lbl_sale1", "GeneralProps")

        stor_name.Text = My.Settings.default_stor
        box_name.Text = My.Settings.default_box
        ' Overwrites the first sale label chosen above with the saved default.
        sale_price.Text = My.Settings.default_sale
    End Sub


    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click

        My.Settings.default_stor = stor_name.Text
        My.Settings.default_box = box_name.Text

        My.Settings.default_sale = sale_price.Text

        My.Settings.Save()

        Me.Close()
        Dispose()
    End Sub
End Class
