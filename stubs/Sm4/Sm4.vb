' Stand-in for sm4-x86.dll, the SM4 block cipher DLL that NativeMethods calls (written by the stubs work).
