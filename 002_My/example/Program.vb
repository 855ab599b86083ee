''' <summary>
''' Writes one text from each of the strongly typed resource classes.
''' </summary>
Module Program

    Sub Main()
        Console.WriteLine(My.Resources.DescriptionLabels.PLCnonConnesso)
        Console.WriteLine(My.Resources.ErrorCodes.EC_500)
        Console.WriteLine(My.Resources._ToolTip.MUTING_OVERRIDE)
        Console.WriteLine(Mosaic.Designer.Resources.My.Resources.Labels.Pagina)
    End Sub

End Module
