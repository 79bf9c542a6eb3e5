''' <summary>Variable, which NesEvent's 変数の条件 opens.</summary>
Module NesEventTests
    ''' <summary>
    ''' "MainLoop" plus CRLF is 10 characters, so the offset 10 passed in each case falls just past
    ''' that text.
    ''' </summary>
    Sub VariableImmediate()
        Editor("MainLoop" & vbCrLf, 10)
        Open(Forms.NesEvent.Button2)
        With Forms.Variable
            .TextBox1.Text = "5"
            .TextBox2.Text = "skip"
            .TextBox3.Text = "<$10"
            .ComboBox2.SelectedIndex = 1
            ' ComboBox3 index 1 expects the label after the block with BCS. Index 0 puts the label
            ' before the block and flips the branch to BCC.
            .ComboBox3.SelectedIndex = 1
            Inserts(.Button1, Lines("\tLDA <$10", "\tCMP #5", "\tBCS skip", "\t;--------小さい処理--------", "", "\t;--------------------", "skip"))
        End With
        Editor("MainLoop" & vbCrLf, 10)
        Open(Forms.NesEvent.Button2)
        ' Only ComboBox3 is set here, so this case expects the values typed above to remain in the
        ' reopened dialog.
        With Forms.Variable
            .ComboBox3.SelectedIndex = 0
            Inserts(.Button1, Lines("skip", "\tLDA <$10", "\tCMP #5", "\tBCC skip", "\t;--------小さい処理--------", "", "\t;--------------------"))
        End With
        Editor("MainLoop" & vbCrLf, 10)
        Open(Forms.NesEvent.Button2)
        With Forms.Variable
            ' 256 is one above 255 and -129 is one below -128. Both immediates are expected to be
            ' refused, as is an empty label.
            For Each value As String In {"256", "-129"}
                .TextBox1.Text = value
                Refuses(.Button1)
            Next
            .TextBox1.Text = "5"
            .TextBox2.Text = ""
            Refuses(.Button1)
            .Hide()
        End With
        Forms.NesEvent.Hide()
    End Sub

    Sub VariableAddress()
        Editor("MainLoop" & vbCrLf, 10)
        Open(Forms.NesEvent.Button2)
        With Forms.Variable
            .TextBox1.Text = "$0300"
            .TextBox2.Text = "skip"
            .TextBox3.Text = "<$10"
            .ComboBox2.SelectedIndex = 0
            .ComboBox3.SelectedIndex = 1
            ' With an address in TextBox1, the expected compare is CMP $0300 without "#".
            ' ComboBox2 index 0 turns the forward branch into BCC.
            Inserts(.Button1, Lines("\tLDA <$10", "\tCMP $0300", "\tBCC skip", "\t;--------<$10より以上;処理--------", "", "\t;--------------------", "skip"))
        End With
        Editor("MainLoop" & vbCrLf, 10)
        Open(Forms.NesEvent.Button2)
        With Forms.Variable
            .ComboBox3.SelectedIndex = 0
            Inserts(.Button1, Lines("skip", "\tLDA <$10", "\tCMP $0300", "\tBCS skip", "\t;--------<$10より以上;処理--------", "", "\t;--------------------"))
        End With
        Editor("MainLoop" & vbCrLf, 10)
        Open(Forms.NesEvent.Button2)
        With Forms.Variable
            ' With no placement chosen (-1), the expected output is the same as for index 0.
            .ComboBox3.SelectedIndex = -1
            Inserts(.Button1, Lines("skip", "\tLDA <$10", "\tCMP $0300", "\tBCS skip", "\t;--------<$10より以上;処理--------", "", "\t;--------------------"))
        End With
    End Sub
End Module
