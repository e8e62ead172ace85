' Builds a parked-car script from the form's fields, some of which can be filled from the running
' game. The generate handler puts defaults in blank fields, takes the model ID out of the combo
' text, converts each field to a number and passes them to CreateParkedCar, showing an error box
' when that returns 1. The three insert handlers act only while IsGameStarted is true.
Imports System.Runtime.InteropServices
Imports GTASA_PCG.TorsaRel.ImportedMethods

Public Class Main
    Dim mdid As String
    Dim Errormsg As String = "Aconteceu um erro ao criar a script."


    Private Sub GeraScriptClick() Handles GeraScrpt.Click
        SetIfEmpty(posx, "0.00")
        SetIfEmpty(posy, "0.00")
        SetIfEmpty(posz, "0.00")
        SetIfEmpty(angle, "0.00")
        SetIfEmpty(colour1, "0")
        SetIfEmpty(colour2, "0")
        SetIfEmpty(ScriptName, "NoName")
        ' A blank model choice falls back to the item at index 1.
        If ModelID.Text = Nothing Then ModelID.SelectedIndex = 1
        Dim varModelID As String = ModelID.Text
        ' The model ID is the text after the last "//", so "Fire Truck//(with ladder)//544" gives
        ' 544. Without "//", the text is the model ID itself.
        If varModelID.LastIndexOf("//") > -1 Then mdid = varModelID.Substring(varModelID.LastIndexOf("//") + 2) Else mdid = varModelID
        ' The name gets ".cs" appended, so "NoName" becomes "NoName.cs"; text that isn't a number
        ' makes Convert throw before CreateParkedCar runs.
        If (CreateParkedCar((ScriptName.Text & ".cs"), Convert.ToSingle(posx.Text), Convert.ToSingle(posy.Text), Convert.ToSingle(posz.Text), Convert.ToSingle(angle.Text), Convert.ToInt32(mdid), Convert.ToInt32(colour1.Text), Convert.ToInt32(colour2.Text), Convert.ToInt32(fspawn.Value), Convert.ToInt32(alarm.Value), Convert.ToInt32(doorlock.Value), 1, 1)) = 1 Then
            DevComponents.DotNetBar.MessageBoxEx.Show(Errormsg, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If


    End Sub
    Private Sub SetIfEmpty(ByVal source As TextBox, Optional ByVal value As String = "0.00")
        ' Only empty text counts as blank; spaces are kept.
        If source.Text = Nothing Then source.Text = value
    End Sub
    Private Sub InsertCoords_Click() Handles InsertCoords.Click
        If IsGameStarted() Then
            Dim array(4) As Single
            ' Four Singles are read in order: x, y, z, angle.
            Marshal.Copy(GetPlayerCoordinates(), array, 0, 4)
            posx.Text = array(0).ToString
            posy.Text = array(1).ToString
            posz.Text = array(2).ToString
            angle.Text = array(3).ToString

        End If
    End Sub

    Private Sub InsertColour_Click() Handles InsertColour.Click
        If IsGameStarted() Then
            Dim vCor(2) As Byte
            ' Two bytes land in vCor(1) and vCor(2); index 0 stays unused.
            Marshal.Copy(getcolours(), vCor, 1, 2)
            colour1.Text = vCor(1).ToString
            colour2.Text = vCor(2).ToString
        End If
    End Sub

    Private Sub InsertID_Click() Handles InsertID.Click
        If IsGameStarted() Then
            ' The "//" prefix lets the generate handler's last-"//" split recover the bare ID.
            ModelID.Text = "CURRENTCAR//" & TorsaRel.GTASA.GetVehicleID()
        End If
    End Sub
    Private Sub About() Handles ButtonX1.Click
        DevComponents.DotNetBar.MessageBoxEx.Show("Feito por: Autor Um & Autor Dois" & vbNewLine & "http://www.projeto-um.example" & vbNewLine & "http://www.projeto-dois.example" & vbNewLine & "Grupo Exemplo: " & vbNewLine & "http://forum.example/", "About", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
