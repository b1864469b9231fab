''' <summary>
''' Fills every public property of each listed message holder with its own name plus " value", calls
''' Dispose by reflection, then requires each property to read back as an empty string.
''' </summary>
Public Class MessageHolderTests
    <Fact>
    Public Sub Dispose_PutsEveryPropertyBackToEmpty()
        Dim holders As Type() = {GetType(CTCI_2G), GetType(CTCI_2I), GetType(CTCI_2L), GetType(CTCI_3A),
            GetType(CTCI_3B), GetType(CTCI_3C), GetType(CTCI_3D), GetType(CTCI_RN), GetType(CTCI_RP),
            GetType(CTCI_RQ), GetType(PRS_AA), GetType(PRS_BR), GetType(PRS_BS), GetType(PRS_CO),
            GetType(PRS_DC), GetType(PRS_GA), GetType(PRS_SC), GetType(PRS_TS)}
        For Each holder As Type In holders
            Dim message As Object = Activator.CreateInstance(holder)
            For Each prop In holder.GetProperties()
                prop.SetValue(message, prop.Name & " value")
                ' Reading the value back first proves the property holds it, so an empty result
                ' later comes from Dispose.
                Assert.Equal(prop.Name & " value", DirectCast(prop.GetValue(message), String))
            Next
            holder.GetMethod("Dispose").Invoke(message, Nothing)
            For Each prop In holder.GetProperties()
                ' A property left Nothing also fails, because Equals on a non-null string returns
                ' False for Nothing.
                Assert.True(String.Empty.Equals(prop.GetValue(message)), holder.Name & "." & prop.Name & " kept its value")
            Next
        Next
    End Sub
End Class
