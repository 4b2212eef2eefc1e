' The program's core library: settings, session set-up, data access, auditing, permissions, mail.
Public Module cs_lib

End Module
