''' <summary>
''' Members take implicit values from 0 in declaration order. Inserting or reordering members
''' changes their numeric values.
''' </summary>
Public Enum STATUS
    PCDIs32Bit_ClientIs64Bit        'The .NET code is compiled to x64 and the PCD to x86
    PCDIs64Bit_ClientIs32Bit        'The .NET code is compiled to x86 and the PCD to x64
    PCDAndClientInDifferentRoles    'The PCD and the clinet are in different roles
    PCDAndClientCanConnect          'The PCD and the client can connect
    PCDProcessNotFound              'The PCD Process is not Found
    None                            'None of the previous cases
End Enum
