''' <summary>
''' The whole game runs inside this form. State lives in the fields below and, for cash and candy
''' counts, also in the label texts that the buy and sell handlers read back.
''' </summary>
Public Class Form1

    'These are variables for the program.  They are decimals because they will be dealing in dollars and cents, and they are created on the top because they are variables global to the form that different click events will share.
    Dim decCash, decMints, decChocolate, decGum, intDays, decBankBalance, decInterestMoney As Decimal 'Variables needed decimal
    Dim intInterestDays As Integer 'variables needed as integers
    ''' <summary>
    ''' This is the starting debt; name entry sets it back to 1000.
    ''' </summary>
    Dim decDebt As Decimal = 1000

#Region "GameCode"

    ''' <summary>
    ''' Each keystroke in the name box restarts the game: 31 days, 1000 cash, 1000 debt, no candy,
    ''' an empty bank and the entry boxes back to "0".
    ''' </summary>
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        'Made it so that when you write your name, it becomes visible, meaning you can instantly use characters without having to press three different buttons first.
        lblName.Text = txtName.Text
        lblName.Visible = True 'Introduced visibility to a label.  This label tells you your name and won't let you change it.

        'code for money
        intDays = 31 '<-months are 31 days, then the game ends.  It's you against the clock.
        'the next lines display the values as strings
        lblDaysLeft.Text = intDays.ToString

        decDebt = 1000

        'Gets you cash and no candy
        decCash = 1000
        decBankBalance = 0
        decMints = 0
        decChocolate = 0
        decGum = 0

        lblCash.Text = decCash.ToString("C")
        lblMints.Text = decMints.ToString
        lblChocolate.Text = decChocolate.ToString
        lblGum.Text = decGum.ToString
        lblBankBalance.Text = decBankBalance.ToString("C")

        'this makes your location buttons visible
        btnClassroom.Visible = True
        btnLunchroom.Visible = True
        btnPlayground.Visible = True

        'zeros your shopping text boxes
        txtBuyMints.Text = "0"
        txtBuyChocolates.Text = "0"
        txtBuyGum.Text = "0"
        txtSellMints.Text = "0"
        txtSellChocolate.Text = "0"
        txtSellGum.Text = "0"

        ' zero the numbers in the banking text boxes
        txtBorrow.Text = "0"
        txtWithdraw.Text = "0"
        txtDeposit.Text = "0"

        'allows your price labels to be visible
        lblMintPrice.Visible = True
        lblChocolatePrice.Visible = True
        lblGumPrice.Visible = True
        lblSellMintPrice.Visible = True
        lblSellChocolatePrice.Visible = True
        lblSellGumPrice.Visible = True

    End Sub

    Private Sub btnClassroom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClassroom.Click
        'basic idea, catch what day it is, when you run out of days it displays the result and resets the game

        If intDays <= 0 Then 'This makes things end when days end
            'If this is the end, add the bank balance to the ending cash and display that number in a message box
            decCash = decCash + decBankBalance
            MessageBox.Show("It's over!  You had a good run, but your month is up.  You raised a total of " + decCash.ToString("c") + ".", "Time's Up!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            'reset all of the game vars that may change in case they play again
            decCash = 0 ' starting cash
            intDays = 31 ' days left is ready for a reset.  One visit = one game day
            decBankBalance = 0
            decMints = 0 ' starting candy
            decChocolate = 0
            decGum = 0

            'resets the display of your cash, bank balance and candy
            lblCash.Text = decCash
            lblBankBalance.Text = decBankBalance.ToString("C")
            lblMints.Text = "0"
            lblChocolate.Text = "0"
            lblGum.Text = "0"

        End If

        ' picRybo is added to the form first, which puts it on top of the trading panels; it hides
        ' them until the first location visit.
        picRybo.Visible = False 'turn off the Rybo's box
        lblDebt.Text = decDebt.ToString("C") 'shows the current debt

        Dim intBusted As Integer 'variable for the random event.  See later on in code, be careful if you edit this

        ' On .NET Framework each new Random is seeded from the system tick count, so the several
        ' Random objects made in one click usually share a seed and start the same sequence.
        Dim objBusted As New Random 'random event creation section of the code

        ' Next excludes its upper bound, so this yields 20 to 59, forty values. Only 30 triggers
        ' the bust below, so one visit in forty.
        intBusted = objBusted.Next(20, 60) 'This variable triggers an event based on randomness, it is read in the "bad things" part of the code

        Dim interestRateHundredths, interestRatePercent As Decimal 'variables for the interest rate

        Dim interestRate As New Random 'creates a random value for the whole number part
        interestRatePercent = interestRate.Next(1, 4)
        Dim interestRateChance As New Random 'creates the hundredths part of the interest rate
        interestRateHundredths = interestRateChance.Next(1, 9)
        interestRatePercent = interestRatePercent + (interestRateHundredths * (0.01)) 'combine your two decimal places into one random percent
        ' The bank handlers read this label back with Substring(0, 4). That works because the rate
        ' always has the form d.0d: the whole part is 1 to 3 and the hundredths 1 to 8, so it runs
        ' from 1.01 to 3.08. For example, 2 and 5 give "2.05%".
        lblInterestRate.Text = interestRatePercent.ToString + "%" 'displays it to the user

        'how to handle random bad things.
        If intBusted = 30 Then 'If busted, then take your stuff.  One out of 40 visits.
            'This doesn't affect bank accounts
            MessageBox.Show("The teacher catches you dealing candy.  She takes all your candy and half your money.", "Busted!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            decCash = decCash / 2 ' half your money

            ' displays the new cash value
            lblCash.Text = decCash.ToString("C")

            'Take away their candy
            decMints = 0
            lblMints.Text = "0"
            decChocolate = 0
            lblChocolate.Text = "0"
            decGum = 0
            lblGum.Text = "0"

        Else
            'this is called when you play the game.  It makes the ordering text boxes visible and randomizes the prices

            txtBuyMints.Visible = True 'makes the boxes available for shopping to the user
            txtBuyChocolates.Visible = True
            txtBuyGum.Visible = True

            btnBorrow.Visible = True 'makes the bank buttons visible
            btnDeposit.Visible = True
            btnWithdraw.Visible = True

            txtSellMints.Visible = True  'makes the sell boxes visible
            txtSellChocolate.Visible = True
            txtSellGum.Visible = True

            btnBuy.Visible = True
            btnSell.Visible = True

            btnClearBoxes.Visible = True
            btnPayDebts.Visible = True

            txtBorrow.Visible = True
            txtDeposit.Visible = True
            txtWithdraw.Visible = True

            intDays = intDays - 1 ' time moves forward when you're in a different location.

            Dim random_mintPrice_generator As New Random ' This is the whole number half of the random price generator for all the candy
            Dim itmMint_wholenumbers As Decimal
            itmMint_wholenumbers = random_mintPrice_generator.Next(10, 35)


            Dim random_mintPrice_cent_generator As New Random ' the cents half of the random price generator
            Dim itmMint_decimalnumbers As Decimal
            itmMint_decimalnumbers = random_mintPrice_cent_generator.Next(0, 99)
            ' Next(10, 35) gives 10 to 34 and Next(0, 99) gives 0 to 98 cents, so a mint costs
            ' 10.00 to 34.98. For example, 17 and 45 give 17.45.
            itmMint_wholenumbers = itmMint_wholenumbers + (itmMint_decimalnumbers * (0.01)) 'combine the whole number and the cents into one random price
            Dim itmChoc As Decimal
            itmChoc = random_mintPrice_generator.Next(70, 240)
            Dim itmChoc_decimal As Decimal
            itmChoc_decimal = random_mintPrice_cent_generator.Next(0, 99)

            ' Same scheme: chocolate runs from 70.00 to 239.98.
            itmChoc = itmChoc + (itmChoc_decimal * (0.01)) 'combine the whole number and the cents into one random price

            Dim itmGum As Decimal
            itmGum = random_mintPrice_generator.Next(200, 450)
            Dim random_Gum_cent_generator As New Random
            Dim itmGum_decimal As Decimal
            itmGum_decimal = random_Gum_cent_generator.Next(0, 99)
            ' Gum runs from 200.00 to 449.98.
            itmGum = itmGum + (itmGum_decimal * (0.01)) 'combine the whole number and the cents into one random price


            'ends by displaying the current price
            lblMintPrice.Text = itmMint_wholenumbers.ToString("c")
            lblChocolatePrice.Text = itmChoc.ToString("c")
            lblGumPrice.Text = itmGum.ToString("c")
            ' Buy and sell labels get the same value, so a visit has one price per candy for both
            ' directions.
            lblSellMintPrice.Text = itmMint_wholenumbers.ToString("c")
            lblSellChocolatePrice.Text = itmChoc.ToString("c")
            lblSellGumPrice.Text = itmGum.ToString("c")

            lblDaysLeft.Text = intDays.ToString 'displays the days left

        End If

    End Sub

    ''' <summary>
    ''' The empty box check of Buy and Sell: a box that is empty, no number or below zero shows the
    ''' message and gives False, so the caller stops before anything changes.
    ''' </summary>
    Private Function CountsEntered(ByVal ParamArray boxes() As TextBox) As Boolean
        For Each box As TextBox In boxes
            If Not IsNumeric(box.Text) OrElse CDec(box.Text) < 0 Then
                MessageBox.Show("It's all about the cash money.  Put some numbers in.", "This isn't tough.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub btnBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuy.Click

        If Not CountsEntered(txtBuyMints, txtBuyChocolates, txtBuyGum) Then Exit Sub 'empty box check

        ' reads back the cash value to a working copy
        decCash = lblCash.Text

        ' Each check compares one item's cost with the cash left after the items checked before
        ' it; for example, 3 mints at 12.50 cost 37.50, which leaves 962.50 of 1000 for the
        ' chocolate. A refusal clears all three buy boxes and nothing is bought.
        If CDec(txtBuyMints.Text) * CDec(lblMintPrice.Text) > decCash Then
            MessageBox.Show("Dude, you don't have enough money!", "No Candy on Credit")
            txtBuyMints.Text = "0"
            txtBuyChocolates.Text = "0"
            txtBuyGum.Text = "0"


        Else

            ' converts the text into numbers which can be used in math, Mints
            Dim itmMintsCount As Decimal
            itmMintsCount = txtBuyMints.Text
            ' Until the counts are rebuilt below, decMints, decChocolate and decGum hold costs,
            ' not quantities. The checks and the subtraction further down need them in that role.
            decMints = CDec(lblMintPrice.Text) * itmMintsCount

            If CDec(txtBuyChocolates.Text) * CDec(lblChocolatePrice.Text) > decCash - decMints Then
                MessageBox.Show("Dude, you don't have enough money!", "No Candy on Credit")
                txtBuyMints.Text = "0"
                txtBuyChocolates.Text = "0"
                txtBuyGum.Text = "0"

            Else

                ' converts the text into numbers which can be used in math, Chocolate
                Dim itmChocolateCount As Decimal
                itmChocolateCount = txtBuyChocolates.Text
                decChocolate = CDec(lblChocolatePrice.Text) * itmChocolateCount

                If CDec(txtBuyGum.Text) * CDec(lblGumPrice.Text) > decCash - decMints - decChocolate Then
                    MessageBox.Show("Dude, you don't have enough money!", "No Candy on Credit")
                    txtBuyMints.Text = "0"
                    txtBuyChocolates.Text = "0"
                    txtBuyGum.Text = "0"


                Else 'Buy Logic Section

                    ' converts the text into numbers which can be used in math, Gum
                    Dim itmGumCount As Decimal
                    itmGumCount = txtBuyGum.Text
                    decGum = CDec(lblGumPrice.Text) * itmGumCount


                    ' This has to run before the three lines below, which overwrite the costs with
                    ' the new held counts.
                    decCash = decCash - (decGum + decChocolate + decMints) 'Takes your cash, subtracts the cost of your candy

                    ' Held counts come from the labels, not the fields, so the labels are the
                    ' record of what the player owns.
                    decMints = CDec(lblMints.Text) + itmMintsCount 'adds the bought mints to the mint total
                    decChocolate = CDec(lblChocolate.Text) + itmChocolateCount 'adds the bought chocolate to your chocolate total
                    decGum = CDec(lblGum.Text) + itmGumCount 'adds the bought gum to your gum total

                    lblCash.Text = decCash.ToString("c") 'displays the cash total
                    lblMints.Text = decMints.ToString 'displays the mint total
                    lblChocolate.Text = decChocolate.ToString 'displays the chocolate total
                    lblGum.Text = decGum.ToString ' displays the gum total

                    txtBuyMints.Text = "0"
                    txtBuyChocolates.Text = "0"
                    txtBuyGum.Text = "0"

                End If

            End If

        End If

    End Sub

    Private Sub btnSell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSell.Click
        'you can't sell more than you have, so there are a few sets of "else if's" to catch that.

        If Not CountsEntered(txtSellMints, txtSellChocolate, txtSellGum) Then Exit Sub 'empty box check

        ' sell code section '

        If CDec(txtSellMints.Text) > CDec(lblMints.Text) Then  ' Can't Sell more than you have
            MessageBox.Show("You don't have that many mints...", "It would be nice, but...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtSellMints.Text = "0"
            txtSellChocolate.Text = "0"
            txtSellGum.Text = "0"


        Else
            Dim itmMintsBack As Decimal

            'does the math for the sell code, same as buy, total money goes up, total candy goes down.
            itmMintsBack = txtSellMints.Text
            ' As in btnBuy, these fields hold sale values until the counts are rebuilt below. The
            ' price comes from the buy price label, which holds the same value as the sell label.
            decMints = CDec(lblMintPrice.Text) * itmMintsBack

            If CDec(txtSellChocolate.Text) > CDec(lblChocolate.Text) Then ' can't sell more than you have

                MessageBox.Show("You don't have that much chocolate...", "It would be nice, but...", MessageBoxButtons.OK, MessageBoxIcon.Error)

                txtSellMints.Text = "0"
                txtSellChocolate.Text = "0"
                txtSellGum.Text = "0"

            Else

                Dim itmChocolateBack As Decimal
                itmChocolateBack = txtSellChocolate.Text
                decChocolate = CDec(lblChocolatePrice.Text) * itmChocolateBack

                If CDec(txtSellGum.Text) > CDec(lblGum.Text) Then ' can't sell more than you have

                    MessageBox.Show("You don't have that much gum...", "It would be nice, but...", MessageBoxButtons.OK, MessageBoxIcon.Error)

                    txtSellMints.Text = "0"
                    txtSellChocolate.Text = "0"
                    txtSellGum.Text = "0"

                Else

                    Dim itmGumBack As Decimal
                    itmGumBack = txtSellGum.Text
                    decGum = CDec(lblGumPrice.Text) * itmGumBack


                    'cash goes up by the value of the candy sold
                    decCash = decCash + (decGum + decChocolate + decMints)

                    'candy goes down
                    decMints = CDec(lblMints.Text) - itmMintsBack
                    decChocolate = CDec(lblChocolate.Text) - itmChocolateBack
                    decGum = CDec(lblGum.Text) - itmGumBack

                    'displays all like normal
                    lblCash.Text = decCash.ToString("c")
                    lblMints.Text = decMints.ToString
                    lblChocolate.Text = decChocolate.ToString
                    lblGum.Text = decGum.ToString
                    txtSellMints.Text = "0"
                    txtSellChocolate.Text = "0"
                    txtSellGum.Text = "0"
                End If 'If txtSellGum.Text > lblGum.Text Then
            End If ' If txtSellChocolate.Text > lblChocolate.Text Then


        End If  'If txtSellMints.Text > lblMints.Text Then

    End Sub


    Private Sub btnClearBoxes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBoxes.Click
        'make text boxes refresh to 0 when kids click this button
        'zero out all shopping text boxes
        txtBuyMints.Text = "0"
        txtBuyChocolates.Text = "0"
        txtBuyGum.Text = "0"
        txtSellMints.Text = "0"
        txtSellChocolate.Text = "0"
        txtSellGum.Text = "0"
        'zero out banking text boxes
        txtDeposit.Text = "0"
        txtBorrow.Text = "0"
        txtWithdraw.Text = "0"


    End Sub


    ''' <summary>
    ''' This mirrors btnClassroom_Click. A change to the day, bust, rate or price rules has to be
    ''' made in all three location handlers.
    ''' </summary>
    Private Sub btnLunchroom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLunchroom.Click
        'basic idea, catch what day it is, when you run out of days it displays the result and resets the game

        If intDays <= 0 Then 'This makes things end when days end
            'If this is the end, add the bank balance to the ending cash and display that number in a message box
            decCash = decCash + decBankBalance
            MessageBox.Show("It's over!  You had a good run, but your month is up.  You raised a total of " + decCash.ToString("c") + ".", "Time's Up!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            'reset all of the game vars that may change in case they play again
            decCash = 0 ' starting cash
            intDays = 31 ' days left is ready for a reset.  One visit = one game day
            decBankBalance = 0
            decMints = 0 ' starting candy
            decChocolate = 0
            decGum = 0

            'resets the display of your cash, bank balance and candy
            lblCash.Text = decCash
            lblBankBalance.Text = decBankBalance.ToString("C")
            lblMints.Text = "0"
            lblChocolate.Text = "0"
            lblGum.Text = "0"

        End If

        picRybo.Visible = False ' turn off the picture
        lblDebt.Text = decDebt.ToString("C") ' shows the current debt

        Dim intBusted As Integer 'variable for the random event.  See later on in code, be careful if you edit this

        Dim objBusted As New Random 'random event creation section of the code

        intBusted = objBusted.Next(20, 60) 'This variable triggers an event based on randomness, it is read in the "bad things" part of the code

        Dim interestRateHundredths, interestRatePercent As Decimal 'variables for the interest rate

        Dim interestRate As New Random 'creates a random value for the whole number part
        interestRatePercent = interestRate.Next(1, 4)
        Dim interestRateChance As New Random 'creates the hundredths part of the interest rate
        interestRateHundredths = interestRateChance.Next(1, 9)
        interestRatePercent = interestRatePercent + (interestRateHundredths * (0.01)) 'combine your two decimal places into one random percent
        lblInterestRate.Text = interestRatePercent.ToString + "%" 'displays it to the user

        'how to handle random bad things.
        If intBusted = 30 Then 'If busted, then take your stuff.  One out of 40 visits.
            'This doesn't affect bank accounts
            MessageBox.Show("The teacher catches you dealing candy.  She takes all your candy and half your money.", "Busted!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            decCash = decCash / 2 ' half your money

            ' displays the new cash value
            lblCash.Text = decCash.ToString("c")

            'Take away their candy
            decMints = 0
            lblMints.Text = "0"
            decChocolate = 0
            lblChocolate.Text = "0"
            decGum = 0
            lblGum.Text = "0"

        Else
            'this is called when you play the game.  It makes the ordering text boxes visible and randomizes the prices

            txtBuyMints.Visible = True 'makes the boxes available for shopping to the user
            txtBuyChocolates.Visible = True
            txtBuyGum.Visible = True

            btnBorrow.Visible = True 'makes the bank buttons visible
            btnDeposit.Visible = True
            btnWithdraw.Visible = True

            txtSellMints.Visible = True  'makes the sell boxes visible
            txtSellChocolate.Visible = True
            txtSellGum.Visible = True

            btnBuy.Visible = True
            btnSell.Visible = True

            btnClearBoxes.Visible = True
            btnPayDebts.Visible = True


            txtBorrow.Visible = True
            txtDeposit.Visible = True
            txtWithdraw.Visible = True

            intDays = intDays - 1 ' time moves forward when you're in a different location.

            Dim random_mintPrice_generator As New Random ' This is the whole number half of the random price generator for all the candy
            Dim itmMint_wholenumbers As Decimal
            itmMint_wholenumbers = random_mintPrice_generator.Next(10, 35)


            Dim random_mintPrice_cent_generator As New Random ' the cents half of the random price generator
            Dim itmMint_decimalnumbers As Decimal
            itmMint_decimalnumbers = random_mintPrice_cent_generator.Next(0, 99)

            itmMint_wholenumbers = itmMint_wholenumbers + (itmMint_decimalnumbers * (0.01)) 'combine the whole number and the cents into one random price
            Dim itmChoc As Decimal
            itmChoc = random_mintPrice_generator.Next(70, 240)
            Dim itmChoc_decimal As Decimal
            itmChoc_decimal = random_mintPrice_cent_generator.Next(0, 99)

            itmChoc = itmChoc + (itmChoc_decimal * (0.01)) 'combine the whole number and the cents into one random price

            Dim itmGum As Decimal
            itmGum = random_mintPrice_generator.Next(200, 450)
            Dim random_Gum_cent_generator As New Random
            Dim itmGum_decimal As Decimal
            itmGum_decimal = random_Gum_cent_generator.Next(0, 99)
            itmGum = itmGum + (itmGum_decimal * (0.01)) 'combine the whole number and the cents into one random price


            'ends by displaying the current price
            lblMintPrice.Text = itmMint_wholenumbers.ToString("c")
            lblChocolatePrice.Text = itmChoc.ToString("c")
            lblGumPrice.Text = itmGum.ToString("c")
            lblSellMintPrice.Text = itmMint_wholenumbers.ToString("c")
            lblSellChocolatePrice.Text = itmChoc.ToString("c")
            lblSellGumPrice.Text = itmGum.ToString("c")

            lblDaysLeft.Text = intDays.ToString 'displays the days left

        End If

    End Sub

    ''' <summary>
    ''' Same three-way copy as the classroom and lunchroom handlers.
    ''' </summary>
    Private Sub btnPlayground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlayground.Click
        'basic idea, catch what day it is, when you run out of days it displays the result and resets the game

        If intDays <= 0 Then 'This makes things end when days end
            'If this is the end, add the bank balance to the ending cash and display that number in a message box
            decCash = decCash + decBankBalance
            MessageBox.Show("It's over!  You had a good run, but your month is up.  You raised a total of " + decCash.ToString("c") + ".", "Time's Up!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            'reset all of the game vars that may change in case they play again
            decCash = 0 ' starting cash
            intDays = 31 ' days left is ready for a reset.  One visit = one game day
            decBankBalance = 0
            decMints = 0 ' starting candy
            decChocolate = 0
            decGum = 0

            'resets the display of your cash, bank balance and candy
            lblCash.Text = decCash
            lblBankBalance.Text = decBankBalance.ToString("C")
            lblMints.Text = "0"
            lblChocolate.Text = "0"
            lblGum.Text = "0"

        End If

        picRybo.Visible = False 'make the picture disappear
        lblDebt.Text = decDebt.ToString("C")

        Dim intBusted As Integer 'variable for the random event.  See later on in code, be careful if you edit this

        Dim objBusted As New Random 'random event creation section of the code

        intBusted = objBusted.Next(20, 60) 'This variable triggers an event based on randomness, it is read in the "bad things" part of the code

        Dim interestRateHundredths, interestRatePercent As Decimal 'variables for the interest rate

        Dim interestRate As New Random 'creates a random value for the whole number part
        interestRatePercent = interestRate.Next(1, 4)
        Dim interestRateChance As New Random 'creates the hundredths part of the interest rate
        interestRateHundredths = interestRateChance.Next(1, 9)
        interestRatePercent = interestRatePercent + (interestRateHundredths * (0.01)) 'combine your two decimal places into one random percent
        lblInterestRate.Text = interestRatePercent.ToString + "%" 'displays it to the user

        'how to handle random bad things.
        If intBusted = 30 Then 'If busted, then take your stuff.  One out of 40 visits.
            'This doesn't affect bank accounts
            MessageBox.Show("The teacher catches you dealing candy.  She takes all your candy and half your money.", "Busted!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            decCash = decCash / 2 ' half your money

            ' displays the new cash value
            lblCash.Text = decCash.ToString("C")

            'Take away their candy
            decMints = 0
            lblMints.Text = "0"
            decChocolate = 0
            lblChocolate.Text = "0"
            decGum = 0
            lblGum.Text = "0"

        Else
            'this is called when you play the game.  It makes the ordering text boxes visible and randomizes the prices

            txtBuyMints.Visible = True 'makes the boxes available for shopping to the user
            txtBuyChocolates.Visible = True
            txtBuyGum.Visible = True

            btnBorrow.Visible = True 'makes the bank buttons visible
            btnDeposit.Visible = True
            btnWithdraw.Visible = True

            txtSellMints.Visible = True  'makes the sell boxes visible
            txtSellChocolate.Visible = True
            txtSellGum.Visible = True

            btnBuy.Visible = True
            btnSell.Visible = True

            btnClearBoxes.Visible = True
            btnPayDebts.Visible = True

            txtBorrow.Visible = True
            txtDeposit.Visible = True
            txtWithdraw.Visible = True

            intDays = intDays - 1 ' time moves forward when you're in a different location.

            Dim random_mintPrice_generator As New Random ' This is the whole number half of the random price generator for all the candy
            Dim itmMint_wholenumbers As Decimal
            itmMint_wholenumbers = random_mintPrice_generator.Next(10, 35)


            Dim random_mintPrice_cent_generator As New Random ' the cents half of the random price generator
            Dim itmMint_decimalnumbers As Decimal
            itmMint_decimalnumbers = random_mintPrice_cent_generator.Next(0, 99)

            itmMint_wholenumbers = itmMint_wholenumbers + (itmMint_decimalnumbers * (0.01)) 'combine the whole number and the cents into one random price
            Dim itmChoc As Decimal
            itmChoc = random_mintPrice_generator.Next(70, 240)
            Dim itmChoc_decimal As Decimal
            itmChoc_decimal = random_mintPrice_cent_generator.Next(0, 99)

            itmChoc = itmChoc + (itmChoc_decimal * (0.01)) 'combine the whole number and the cents into one random price

            Dim itmGum As Decimal
            itmGum = random_mintPrice_generator.Next(200, 450)
            Dim random_Gum_cent_generator As New Random
            Dim itmGum_decimal As Decimal
            itmGum_decimal = random_Gum_cent_generator.Next(0, 99)


            itmGum = itmGum + (itmGum_decimal * (0.01)) 'combine the whole number and the cents into one random price


            'ends by displaying the current price
            lblMintPrice.Text = itmMint_wholenumbers.ToString("c")
            lblChocolatePrice.Text = itmChoc.ToString("c")
            lblGumPrice.Text = itmGum.ToString("c")
            lblSellMintPrice.Text = itmMint_wholenumbers.ToString("c")
            lblSellChocolatePrice.Text = itmChoc.ToString("c")
            lblSellGumPrice.Text = itmGum.ToString("c")

            lblDaysLeft.Text = intDays.ToString 'displays the days left

        End If

    End Sub

#End Region

#Region "BankCode"

    Private Sub btnDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeposit.Click
        'Takes your cash and puts it in the bank

        Dim strInterestRate As String

        'interest rate as a number
        Dim decInterestRate As Decimal

        'empty box check
        If Not IsNumeric(txtDeposit.Text) Then
            MessageBox.Show("It's all about the cash money.  Put some numbers in.", "This isn't tough.", MessageBoxButtons.OK, MessageBoxIcon.Error)


        ElseIf CDec(txtDeposit.Text) > decCash Then
            MessageBox.Show("Yeah right.  You don't have that much money.", "Stop Playin'", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtDeposit.Text = "0"


        Else
            lblDebt.Text = decDebt.ToString("C")
            'reads the interest rate
            strInterestRate = lblInterestRate.Text
            ' The rate label reads like "2.05%". Its first four characters give 2.05, and the 0.01
            ' factor below turns that into 0.0205.
            decInterestRate = strInterestRate.Substring(0, 4)
            decInterestRate = decInterestRate * 0.01

            'updates balances
            decBankBalance = decBankBalance + CDec(txtDeposit.Text)
            ' The days left when interest starts: each deposit's days left, weighted by its amount.
            If decBankBalance > 0 Then intInterestDays = (intInterestDays * (decBankBalance - CDec(txtDeposit.Text)) + intDays * CDec(txtDeposit.Text)) / decBankBalance
            ' Accrues rate times deposit; for example, 200 at 2.05% adds 4.10.
            decInterestMoney = decInterestMoney + (decInterestRate * CDec(txtDeposit.Text))

            decCash = decCash - CDec(txtDeposit.Text)
            'displays results
            lblCash.Text = decCash.ToString("C")
            lblBankBalance.Text = decBankBalance.ToString("c")

            txtDeposit.Text = "0"
        End If


    End Sub

    Private Sub btnWithdraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWithdraw.Click

        ' account variables to gather data

        Dim InterestEarned, decInterestRate, WithdrawAmount As Decimal
        Dim strInterestRate As String


        'empty box check
        If Not IsNumeric(txtWithdraw.Text) Then
            MessageBox.Show("It's all about the cash money.  Put some numbers in.", "This isn't tough.", MessageBoxButtons.OK, MessageBoxIcon.Error)


        ElseIf CDec(txtWithdraw.Text) > decBankBalance Then
            MessageBox.Show("Yeah right.  You don't have that much money.", "Stop Playin'", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtWithdraw.Text = "0"

        Else
            'Take TEXT BOX Value

            lblDebt.Text = decDebt.ToString("C")

            WithdrawAmount = txtWithdraw.Text
            strInterestRate = lblInterestRate.Text
            decInterestRate = strInterestRate.Substring(0, 4)
            decInterestRate = decInterestRate * 0.01
            ' Interest is amount × (days since the deposit) × rate. Deposited with 30 days left and
            ' withdrawn with 20 left, 100 at 2.05% pays 100 × 10 × 0.0205 = 20.50 on top of the 100.
            ' It uses the rate shown now, not the one at deposit time.
            decCash = (WithdrawAmount * (intInterestDays - intDays) * decInterestRate) + WithdrawAmount + decCash ' interest is paid for every day since the deposit

            ' interest earned
            InterestEarned = WithdrawAmount * (intInterestDays - intDays) * decInterestRate

            MessageBox.Show("You have earned " + InterestEarned.ToString("c") + " in interest", "Interest")

            'subtracts the withdrawal from the bank balance
            decBankBalance = decBankBalance - WithdrawAmount

            ' displays dollar values

            lblBankBalance.Text = decBankBalance.ToString("c")
            lblCash.Text = decCash.ToString("c")
            txtWithdraw.Text = "0"

        End If

    End Sub

    Private Sub btnBorrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrow.Click

        If Not IsNumeric(txtBorrow.Text) Then
            MessageBox.Show("It's all about the cash money.  Put some numbers in.", "This isn't tough.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        'could compress code down into a couple fewer lines, but this convention looks more like a math equation
        'names the variables for the system
        Dim Debt, InterestRatePercentage As Decimal
        Dim InterestRateRaw As String

        'reads the interest rate label

        InterestRateRaw = lblInterestRate.Text
        ' Same four-character read as in btnDeposit; for example, "2.05%" gives 0.0205.
        InterestRatePercentage = InterestRateRaw.Substring(0, 4) 'converts the Label Text into a decimal by taking its characters from 0-3
        InterestRatePercentage = InterestRatePercentage * (0.01) 'converts to percentage

        'Next stanza handles actual borrowing transaction
        Debt = txtBorrow.Text 'defines the inputed amount
        decCash = decCash + Debt 'Total Cash + Borrow amount
        ' The debt grows by the amount plus one charge at the current rate; for example, borrowing
        ' 200 at 2.05% adds 204.10. The charge is taken once here, not per day.
        decDebt = decDebt + (Debt * InterestRatePercentage) + Debt
        lblDebt.Text = decDebt.ToString("C")
        lblCash.Text = decCash.ToString("c") 'Updates the label and then changes the text box
        txtBorrow.Text = "0"

    End Sub

    Private Sub btnPayDebts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayDebts.Click

        ' The whole debt is paid at once from cash; there is no partial payment.
        If decDebt > decCash Then
            MessageBox.Show("Yeah right.  You don't have that much money.", "Stop Playin'", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf decDebt > 0 Then

            decCash = decCash - decDebt
            MessageBox.Show("Your debt of " & decDebt & " has been paid.", "Doesn't that feel good?", MessageBoxButtons.OK, MessageBoxIcon.Information)
            lblCash.Text = decCash.ToString("c")
            decDebt = 0
            lblDebt.Text = decDebt.ToString("C")
        Else
            MessageBox.Show("You have no debt.")
        End If
    End Sub

#End Region


    ' Max buttons: fill in the most you can buy or sell

    Private Sub btnMaxMints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaxMints.Click
        'fills in the most mints you can afford

        Dim decMaxMint As Decimal = lblMintPrice.Text
        ' Int drops the fraction, so this is the whole count the cash buys. For example,
        ' 100 / 12.34 ≈ 8.10 gives 8. It uses decCash, not the cash label.
        txtBuyMints.Text = Int(decCash / decMaxMint)

    End Sub

    Private Sub btnMaxChocolate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaxChocolate.Click
        'fills in the most chocolate you can afford

        Dim decMaxChoc As Decimal = lblChocolatePrice.Text
        txtBuyChocolates.Text = Int(decCash / decMaxChoc)

    End Sub

    Private Sub btnMaxGum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaxGum.Click
        'fills in the most gum you can afford

        Dim decMaxGum As Decimal = lblGumPrice.Text
        txtBuyGum.Text = Int(decCash / decMaxGum)
    End Sub

    Private Sub btnSellMaxMints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSellMaxMints.Click
        'fills in all the mints you have
        txtSellMints.Text = CInt(lblMints.Text)


    End Sub

    Private Sub btnSellMaxChoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSellMaxChoc.Click
        'fills in all the chocolate you have
        txtSellChocolate.Text = CInt(lblChocolate.Text)

    End Sub

    Private Sub btnSellMaxGum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSellMaxGum.Click
        'fills in all the gum you have

        txtSellGum.Text = CInt(lblGum.Text)

    End Sub

End Class
