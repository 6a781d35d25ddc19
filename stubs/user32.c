/* Stand-in for the Windows user32 library, which Mono does not have.
   MenuForm and MainForm declare LockWindowUpdate from "user32" to stop redrawing while they
   move controls; under X there is nothing to lock, so it only reports success. The build
   compiles this file into libuser32.so beside the program, where Mono looks for "user32". */
long long LockWindowUpdate(void *hWnd)
{
    (void)hWnd;
    return 1;
}
