' Names the three channels the SMTP client can use: a plain socket, TLS from the moment of
' connecting, or a plain connection upgraded with STARTTLS.
Imports System.Diagnostics.SymbolStore

Public Enum EncryptedConnectionType
    None
    SSL
    TLS
End Enum
