Imports System.ComponentModel


''' <summary>
''' Keeps a list of controls that show an error; the count holds only while errors are set through
''' this class.
''' </summary>
Public Class ErrorProviderWithCount
    Inherits ErrorProvider

    'proměnná do které si ukládám všechny controly u kterých je nastavena chyba a na jejich základě pak jde spočítat i kolik chyb v controlech je.
    Private controlsWithErrors As New List(Of Control)

    Public Sub New(ByVal components As IContainer)
        MyBase.New(components)
    End Sub

    ''' <summary>
    ''' Přes tuto vlastnost lze sledovat kolik controlů má nastavenou chybu
    ''' </summary>
    ''' <remarks>Lze sledovat při validaci kolik je chyb, zda nějaká je a měňi si tak formulář před uložením</remarks>
    Public ReadOnly Property Count As Integer
        Get
            Return controlsWithErrors.Count
        End Get
    End Property

    ''' <summary>
    ''' Lze zjistit zda nějaký control má nastavenou chybu nebo ne.
    ''' </summary>
    ''' <remarks>Při validaci pak lze docela jednoduše sledovat zda ve formuláři je chyba či nikoli</remarks>
    Public ReadOnly Property HasErrors As Boolean
        Get
            Return (controlsWithErrors.Count > 0)
        End Get
    End Property

    ''' <summary>
    ''' Overloads only hides the base method, so calls made through an ErrorProvider reference skip
    ''' the list.
    ''' </summary>
    Public Overloads Sub SetError(ByVal control As Control, ByVal value As String)
        ' first, call the base method    
        MyBase.SetError(control, value)

        ' now add control to the list, if error is
        ' set or remove it if the error is cleared
        If String.IsNullOrEmpty(value) Then
            If controlsWithErrors.Contains(control) Then
                controlsWithErrors.Remove(control)
            End If
        Else
            ' A control is listed once, so setting two messages on one box still counts 1.
            If Not controlsWithErrors.Contains(control) Then
                controlsWithErrors.Add(control)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Zruší u controlu chybu
    ''' </summary>
    Public Sub ClearError(ByVal Control As Control)
        SetError(Control, "")
    End Sub

    ''' <summary>
    ''' Zruší u všech controlů chyby
    ''' </summary>
    ''' <remarks>Při ukládání lze přes tuto metodu smazat všechny chyby a to vše jednoduše, pak lze sledovat počet chyb a vrátit se zpět (ukončit validace. </remarks>
    Public Sub CleaAllErrors()
        ' Calls the base method so the list isn't changed during the loop; it is emptied after.
        For Each ctr As Control In controlsWithErrors
            MyBase.SetError(ctr, "")
        Next
        controlsWithErrors.Clear()
    End Sub

End Class
