Public Module cs_gridsettings_lib

End Module
