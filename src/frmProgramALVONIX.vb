''' <summary>
''' Collects the parameters of a block transfer in a dialog: a hexadecimal start address, a block
''' length, the transfer direction, the increment order and an optional random error count. Each
''' parameter field uses -1 to mean "not yet valid". The validation and selection handlers set those
''' fields and show errors next to the controls. Because the allowed length depends on both the
''' address and the order, changing either one re-runs the length check. ControlBits turns the
''' current direction and order into a preview of the control register, so it is called again after
''' each change to them.
''' </summary>
Public Class frmProgramALVONIX

    ''' <summary>
    ''' The value -1 means unset. Address and length are filled only by the validators, and
    ''' direction and order only by the combo box handlers.
    ''' </summary>
    Public memAddr As Integer = -1 'стартовый адрес в памяти, с которого считываем или записываем блок данных
    Public blockLength As Integer = -1 'длина блока
    Public transferDirection As Integer = -1 'направление обмена
    Public blockOrder As Integer = -1 'порядок инкремента
    Public errorsQuantity As Integer = 0 'количество ошибок во время передачи

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        'проверка всех данных
        If memAddr <> -1 AndAlso blockLength <> -1 AndAlso transferDirection <> -1 AndAlso blockOrder <> -1 Then
            ' The dialog closes with OK only when all four fields are valid; otherwise the click
            ' does nothing and the dialog stays open. errorsQuantity is not checked here.
            DialogResult = DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub frmProgramALVONIX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With nothing selected yet, the register preview starts as "00?00?01".
        ControlBits()
    End Sub

    Private Sub dudAddress_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dudAddress.SelectedItemChanged
        txtAddress.Text = dudAddress.Text
    End Sub

    Private Sub dudAddress_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dudAddress.Validating
        If dudAddress.Text <> "" Then
            Try
                ' The address is read as hexadecimal, so "FF00" gives 65280. Text that is not hex
                ' throws, and the Catch block marks the address invalid.
                Dim newAddr As Integer = Convert.ToInt32(dudAddress.Text, 16)
                ' The address must fit in 16 bits, from 0 to 65535.
                If newAddr >= 0 AndAlso newAddr <= Math.Pow(2, 16) - 1 Then
                    memAddr = newAddr
                    eprALVONIX.SetError(dudAddress, "")
                    ' The valid length range depends on the address, so a length accepted earlier
                    ' is checked again against the new address.
                    dudLength_Validating(dudLength, New System.ComponentModel.CancelEventArgs)
                Else
                    memAddr = -1
                    eprALVONIX.SetError(dudAddress, My.Resources.Strings.dudAddressError)
                End If
            Catch ex As Exception
                memAddr = -1
                eprALVONIX.SetError(dudAddress, My.Resources.Strings.dudAddressError)
                Exit Sub
            End Try
        Else
            ' An empty address marks the value unset but shows no error.
            memAddr = -1
            eprALVONIX.SetError(dudAddress, "")
        End If

    End Sub

    Private Sub dudLength_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dudLength.SelectedItemChanged
        txtLength.Text = dudLength.Text
    End Sub

    Private Sub dudLength_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dudLength.Validating
        'Длина блока - число от 1 слова до 64K слов (лимит внешнего запоминающего устройства), но не более (lim - A) + 1 слов,
        'где lim - верхний адрес, установленной приставки, а A - начальный адрес передаваемого блока данных в буферной памяти
        If dudLength.Text <> "" AndAlso memAddr <> -1 AndAlso cmbOrder.SelectedIndex <> -1 Then
            Dim Letter As Char = dudLength.Text(dudLength.Text.Length - 1)
            Dim Num As String = dudLength.Text
            Dim newLength As Integer
            Try
                ' A trailing K or k multiplies by 1024, so "4K" gives 4096. A bare "K" fails to
                ' parse and is caught as an error.
                If Letter = "k"c OrElse Letter = "K"c Then
                    newLength = Convert.ToInt32(Num.Substring(0, Num.Length - 1))
                    newLength *= 1024
                Else
                    newLength = Convert.ToInt32(Num)
                End If
                If newLength > 0 Then
                    ' For index 0 the block runs upward and must end at or below 65535: from
                    ' address 65280, a length of 256 passes and 257 fails. For index 1 the block
                    ' runs downward and must not go below address 0.
                    If (cmbOrder.SelectedIndex = 0 AndAlso memAddr + newLength - 1 <= Math.Pow(2, 16) - 1) _
                        OrElse (cmbOrder.SelectedIndex = 1 AndAlso memAddr - (newLength - 1) >= 0) Then
                        blockLength = newLength
                        eprALVONIX.SetError(dudLength, "")
                    Else
                        GoTo lblExit
                    End If
                    ' A valid length leaves here. A length of zero or less falls through to
                    ' lblExit and is marked as an error.
                    Exit Sub
                End If
lblExit:
                blockLength = -1
                eprALVONIX.SetError(dudLength, My.Resources.Strings.dudLengthError)
            Catch ex As Exception
                blockLength = -1
                eprALVONIX.SetError(dudLength, My.Resources.Strings.dudLengthError)
                Exit Sub
            End Try
        Else
            ' If the address or order is not set, the length stays unset and no error is shown.
            blockLength = -1
            eprALVONIX.SetError(dudLength, "")
        End If

    End Sub

    Private Sub cmbDirection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDirection.SelectedIndexChanged
        'Инверсные значения, положение в списке для формирования управляющих разрядов регистра управления
        transferDirection = 1 - cmbDirection.SelectedIndex
        ControlBits()
    End Sub

    Private Sub cmbOrder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOrder.SelectedIndexChanged
        'Инверсные значения, положение в списке для формирования управляющих разрядов регистра управления
        blockOrder = 1 - cmbOrder.SelectedIndex
        ' The order decides which bound the length is checked against, so the length is validated
        ' again.
        dudLength_Validating(dudLength, New System.ComponentModel.CancelEventArgs)
        ControlBits()
    End Sub

    Private Sub ControlBits()
        'формирование показывающего управляющего регистра
        Dim transferDirSymbol As String
        If transferDirection = -1 Then
            transferDirSymbol = "?"
        Else
            transferDirSymbol = Convert.ToString(transferDirection)
        End If
        Dim blockOrderSymbol As String
        If blockOrder = -1 Then
            blockOrderSymbol = "?"
        Else
            blockOrderSymbol = Convert.ToString(blockOrder)
        End If
        ' With direction 1 and order 0 the preview reads "00100001". Unset bits appear as "?".
        txtControl.Text = "00" + transferDirSymbol + "00" + blockOrderSymbol + "01"
    End Sub

    Private Sub cbxErrors_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxErrors.CheckedChanged
        'Выбираем случайное количество ошибок во время передачи (от 1 до 3)
        If cbxErrors.Checked Then
            Dim newRand As New Random()
            ' The upper bound of Random.Next is exclusive, so the result is 1, 2 or 3.
            errorsQuantity = newRand.Next(1, 4)
        Else
            errorsQuantity = 0
        End If
    End Sub

End Class
