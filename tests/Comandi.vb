Imports System.Reflection

''' <summary>
''' Raises a control's Click as a user's click does, on forms that the tests don't show.
''' </summary>
Module Comandi
    Sub Premi(ByVal Controllo As Object)
        Controllo.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Controllo, {EventArgs.Empty})
    End Sub
End Module
