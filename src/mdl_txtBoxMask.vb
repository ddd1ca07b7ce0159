Module mdl_txtBoxMask

    'this code for formatting api input text boxes.
    'inputs that only enables numbers and dps

    Sub Mask_txt_Decimal(ByRef e As KeyPressEventArgs, ByRef activecontrol As Control)


        'Allow only numeric input into the float textboxes. Note vbkey.back and . for flaots already used -- also native asc(e.keychar).enables backspace and delete
        If Asc(e.KeyChar) <> 8 Then
            ' Codes 8 and 46 are backspace and '.'; any other key that is not a digit is swallowed
            ' by setting Handled.
            If Asc(e.KeyChar) <> 46 Then
                If Not IsNumeric(e.KeyChar) Then
                    e.Handled = True
                End If
            End If
        End If


        'Allow only 1 decimal point and allow neg
        If activecontrol.Text.Contains(".") = True Then
            ' Once the text holds a point, a second '.' is swallowed here; digits, backspace and
            ' '-' pass this test.
            If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = ControlChars.Back Then 'backspace
                If Not e.KeyChar = "-" Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    'this code for formatting api input text boxes.
    'used for inputs that enables only whole numnbers
    Sub Mask_txt_Whole(ByRef e As KeyPressEventArgs, ByRef activecontrol As Control)

        'Allow only numeric input into the float textboxes. Note vbkey.back and . for flaots already used -- also native asc(e.keychar).enables backspace and delete
        If Asc(e.KeyChar) <> 8 Then
            ' Only digits and backspace get through; '.' and '-' are rejected.
            If Not IsNumeric(e.KeyChar) Then
                e.Handled = True
            End If
        End If

    End Sub

End Module
