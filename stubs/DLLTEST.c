/* Stand-in for the Windows DLL DLLTEST.dll, which the FunctionTest form calls. Its one function,
 * Function1, takes two integers and returns their sum. Built as libDLLTEST.so, where Mono looks
 * for DLLTEST.dll. */
int Function1(int A, int B)
{
    return A + B;
}
