' Loads, when the form opens, the ma_sarana rows matching the current myID, data year and semester
' by building a query and handing it to FillData. ClearBinding removes the data bindings from the
' form's input controls.
Partial Public Class FrmSarana
    Inherits System.Windows.Forms.Form

    Private Sub FrmSarana_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Single quotes in each value are doubled so the value stays inside its SQL string
        ' literal. For example, ab'c becomes ab''c. A row must match nss, rekap_tahun and
        ' rekap_semester together.
        MySQL = "Select * from ma_sarana where nss= '" & Replace(myID, "'", "''") & "' and rekap_tahun='" & Replace(myPendataanTahun, "'", "''") & "' and rekap_semester ='" & Replace(myPendataanSemester, "'", "''") & "'"
        FillData(MySQL)
    End Sub

    ''' <summary>
    ''' Clears the bindings on txtBox1 through txtBox47 and ComboBox7. WinForms allows only one
    ''' binding per control property, so binding the same properties again without clearing them
    ''' first throws an exception.
    ''' </summary>
    Sub ClearBinding()
        txtBox1.DataBindings.Clear()
        txtBox2.DataBindings.Clear()
        txtBox3.DataBindings.Clear()
        txtBox4.DataBindings.Clear()
        txtBox5.DataBindings.Clear()
        txtBox6.DataBindings.Clear()
        txtBox7.DataBindings.Clear()
        txtBox8.DataBindings.Clear()
        txtBox9.DataBindings.Clear()
        txtBox10.DataBindings.Clear()
        txtBox11.DataBindings.Clear()
        txtBox12.DataBindings.Clear()
        txtBox13.DataBindings.Clear()
        txtBox14.DataBindings.Clear()
        txtBox15.DataBindings.Clear()
        txtBox16.DataBindings.Clear()
        txtBox17.DataBindings.Clear()
        txtBox18.DataBindings.Clear()
        txtBox19.DataBindings.Clear()
        txtBox20.DataBindings.Clear()
        txtBox21.DataBindings.Clear()
        txtBox22.DataBindings.Clear()
        txtBox23.DataBindings.Clear()
        txtBox24.DataBindings.Clear()
        txtBox25.DataBindings.Clear()
        txtBox26.DataBindings.Clear()
        txtBox27.DataBindings.Clear()
        txtBox28.DataBindings.Clear()
        txtBox29.DataBindings.Clear()
        txtBox30.DataBindings.Clear()
        txtBox31.DataBindings.Clear()
        txtBox32.DataBindings.Clear()
        txtBox33.DataBindings.Clear()
        txtBox34.DataBindings.Clear()
        txtBox35.DataBindings.Clear()
        txtBox36.DataBindings.Clear()
        txtBox37.DataBindings.Clear()
        txtBox38.DataBindings.Clear()
        txtBox39.DataBindings.Clear()
        txtBox40.DataBindings.Clear()
        txtBox41.DataBindings.Clear()
        txtBox42.DataBindings.Clear()
        txtBox43.DataBindings.Clear()
        txtBox44.DataBindings.Clear()
        txtBox45.DataBindings.Clear()
        txtBox46.DataBindings.Clear()
        txtBox47.DataBindings.Clear()
        ComboBox7.DataBindings.Clear()
    End Sub

End Class
