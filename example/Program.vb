Imports FICON_TYPEe_Data_Editer_GROM_JC75

''' <summary>
''' Prints the data file name, version and model, then each TPS default with its allowed range.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine("Data file: " & DATAFILENAME & " " & DATAFILEVER & " (" & DATAMODEL & ")")
        Console.WriteLine("TPS low: " & INIT_TPS_LOW & " in " & TPS_LOW_UNDER & ".." & TPS_LOW_UPPER)
        Console.WriteLine("TPS high: " & INIT_TPS_HIGH & " in " & TPS_HI_UNDER & ".." & TPS_HI_UPPER)
    End Sub
End Module
