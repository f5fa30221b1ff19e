''' <summary>
''' Looks up a fixed sales tax rate for the state named in statelist and shows it in TextBox1, then
''' turns that rate and the price in TextBox2 into a tax amount and a total in TextBox3 and
''' TextBox4. The text boxes are the only state the two handlers share, so Button1 must run before
''' Button2. Button2 reads TextBox1 as it stands and does not repeat the state lookup. Button4
''' closes the form.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Each state name is tested in its own If block rather than an ElseIf chain, so every
    ''' comparison runs on each click. The match is exact and case-sensitive. Text that matches no
    ''' name, such as "texas", leaves TextBox1 holding its previous value.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click 'start of button one

        'If No State Selected Then Show Message
        If statelist.Text = "" Then
            ' There is no Exit Sub after this message. Execution falls through, but an empty
            ' string matches no state name, so TextBox1 is left unchanged.
            MessageBox.Show("Please select a state.")
            'Else if State is selected then find state's tax rate and display
        End If
        ' Rates are written as fractions, not percentages. For example, "0.04" is multiplied
        ' directly by the price in Button2.
        If statelist.Text = "Alabama" Then
            TextBox1.Text = "0.04"
        End If
        If statelist.Text = "Alaska" Then
            TextBox1.Text = "0.00"
        End If
        If statelist.Text = "Arizona" Then
            TextBox1.Text = "0.056"
        End If
        If statelist.Text = "Arkansas" Then
            TextBox1.Text = "0.06"
        End If
        If statelist.Text = "California" Then
            TextBox1.Text = "0.0725"
        End If
        If statelist.Text = "Colorado" Then
            TextBox1.Text = "0.029"
        End If
        If statelist.Text = "Connecticut" Then
            TextBox1.Text = "0.06"
        End If
        If statelist.Text = "Delaware" Then
            TextBox1.Text = "0.00"
        End If
        If statelist.Text = "Florida" Then
            TextBox1.Text = "0.06"
        End If
        If statelist.Text = "Georgia" Then
            TextBox1.Text = "0.04"
        End If
        If statelist.Text = "Hawaii" Then
            TextBox1.Text = "0.04"
        End If
        If statelist.Text = "Idaho" Then
            TextBox1.Text = "0.05"
        End If
        If statelist.Text = "Illinois" Then
            TextBox1.Text = "0.0625"
        End If
        If statelist.Text = "Indiana" Then
            TextBox1.Text = "0.06"
        End If
        If statelist.Text = "Iowa" Then
            TextBox1.Text = "0.04"
        End If
        If statelist.Text = "Kansas" Then
            TextBox1.Text = "0.053"
        End If
        If statelist.Text = "Kentucky" Then
            TextBox1.Text = "0.06"
        End If
        If statelist.Text = "Louisiana" Then
            TextBox1.Text = "0.04"
        End If
        If statelist.Text = "Maine" Then
            TextBox1.Text = "0.05"
        End If
        If statelist.Text = "Maryland" Then
            TextBox1.Text = "0.05"
        End If
        If statelist.Text = "Massachusetts" Then
            TextBox1.Text = "0.05"
        End If
        If statelist.Text = "Michigan" Then
            TextBox1.Text = "0.06"
        End If
        If statelist.Text = "Minnesota" Then
            TextBox1.Text = "0.065"
        End If
        If statelist.Text = "Mississippi" Then
            TextBox1.Text = "0.07"
        End If
        If statelist.Text = "Missouri" Then
            ' This rate is stored as text, so all five decimals reach Button2 without rounding.
            TextBox1.Text = "0.04225"
        End If
        If statelist.Text = "Montana" Then
            TextBox1.Text = "0.00"
        End If
        If statelist.Text = "Nebraska" Then
            TextBox1.Text = "0.055"
        End If
        If statelist.Text = "Nevada" Then
            TextBox1.Text = "0.065"
        End If
        If statelist.Text = "New Hampshire" Then
            TextBox1.Text = "0.00"
        End If
        If statelist.Text = "New Jersey" Then
            TextBox1.Text = "0.06"
        End If
        If statelist.Text = "New Mexico" Then
            TextBox1.Text = "0.05"
        End If
        If statelist.Text = "New York" Then
            TextBox1.Text = "0.04"
        End If
        If statelist.Text = "North Carolina" Then
            TextBox1.Text = "0.045"
        End If
        If statelist.Text = "North Dakota" Then
            TextBox1.Text = "0.05"
        End If
        If statelist.Text = "Ohio" Then
            TextBox1.Text = "0.055"
        End If
        If statelist.Text = "Oklahoma" Then
            TextBox1.Text = "0.045"
        End If
        If statelist.Text = "Oregon" Then
            TextBox1.Text = "0.00"
        End If
        If statelist.Text = "Pennsylvania" Then
            TextBox1.Text = "0.06"
        End If
        If statelist.Text = "Rhode Island" Then
            TextBox1.Text = "0.07"
        End If
        If statelist.Text = "South Carolina" Then
            TextBox1.Text = "0.05"
        End If
        If statelist.Text = "South Dakota" Then
            TextBox1.Text = "0.04"
        End If
        If statelist.Text = "Tennessee" Then
            TextBox1.Text = "0.07"
        End If
        If statelist.Text = "Texas" Then
            TextBox1.Text = "0.0625"
        End If
        If statelist.Text = "Utah" Then
            TextBox1.Text = "0.0475"
        End If
        If statelist.Text = "Vermont" Then
            TextBox1.Text = "0.06"
        End If
        If statelist.Text = "Virginia" Then
            TextBox1.Text = "0.05"
        End If
        If statelist.Text = "Washington" Then
            TextBox1.Text = "0.065"
        End If
        If statelist.Text = "West Virginia" Then
            TextBox1.Text = "0.06"
        End If
        If statelist.Text = "Wisconsin" Then
            TextBox1.Text = "0.05"
        End If
        If statelist.Text = "Wyoming" Then
            TextBox1.Text = "0.04"
        End If

        'end of button one
    End Sub

    ''' <summary>
    ''' Tax and total come from whatever is in TextBox1 at the time of the click. If the state is
    ''' changed without clicking Button1 again, the old rate is used.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click 'start of button two
        'If No State Selected Then Show Error
        If statelist.Text = "" Then
            MessageBox.Show("Please select a state.")
            Exit Sub
            'Else calculate tax using listed tax rate
        End If
        ' These IsNumeric checks stop the implicit string-to-Double conversions below from
        ' throwing. A blank or non-numeric TextBox1 means Button1 has not filled it.
        If Not IsNumeric(TextBox1.Text) Then
            MessageBox.Show("Please generate the tax rate first.")
            Exit Sub
        End If
        If Not IsNumeric(TextBox2.Text) Then
            MessageBox.Show("Please enter the price of your product(s).")
            Exit Sub
            'Else take price and tax rate and calculate tax
        End If

        ' Both boxes hold numbers here, as checked above. The text is parsed with the current culture.
        Dim rate As Double = TextBox1.Text
        ' Worked example: a rate of 0.0625 and a price of 20 give a tax of 1.25 and a total of
        ' 21.25. A rate of 0.04225 and a price of 19.99 give a tax of 0.8445775, shown as 0.84.
        Dim price As Double = TextBox2.Text
        Dim tax As Decimal = rate * price
        ' The total adds the unrounded tax to the price, and tax and total are rounded separately.
        ' With the second example the total is 20.8345775, shown as 20.83.
        Dim total As Decimal = tax + price
        ' Decimal.Round with two places rounds midpoints to the even digit, so 0.125 becomes 0.12.
        TextBox3.Text = Decimal.Round(tax, 2)
        TextBox4.Text = Decimal.Round(total, 2)

        'end of button two 
    End Sub

    ''' <summary>
    ''' Close shuts only this form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'quit button
        Close()
    End Sub
End Class
