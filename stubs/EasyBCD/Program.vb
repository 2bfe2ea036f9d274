' Stand-in for EasyBCD, the program that adds boot entries to the Windows bootloader. EasyBCD can't
' be had here and is not rebuilt: this one only says where the boot entry would be added.
Module Program
    Sub Main()
        Console.WriteLine("EasyBCD stand-in: the Chameleon boot entry would be added to the Windows bootloader here.")
    End Sub
End Module
