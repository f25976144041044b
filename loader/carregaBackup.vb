' carregaBackup: the program's restore loader. formrestart22 starts it with Shell after the admin area asked to restore the
' backup; it puts the backup back as the database and starts the program again, from the folder the loader is installed in.
Module carregaBackup

    Sub Main()
        File.Copy("C:\Sistema de Gerenciamento\backup2.1.r1.bsg", "C:\Sistema de Gerenciamento\sistema.dsg", True)
        Process.Start(Path.Combine(Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly().Location), "Gerenciamento com PVD.exe"))
    End Sub

End Module
