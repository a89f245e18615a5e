/* Stand-in for AllocConsole and FreeConsole of Windows' kernel32.dll, which Mono lacks on Linux:
   the terminal that started the program is its console, so both calls succeed. */

int AllocConsole(void) { return 1; }

int FreeConsole(void) { return 1; }
