/*
 * STAND-IN for the Windows console calls of VALLATO's Win32 class (Module1.vb): AllocConsole,
 * FreeConsole and GetConsoleWindow of kernel32.dll, ShowWindow of user32.dll, which Mono lacks.
 * The console is the terminal the program runs in: AllocConsole attaches the program to it, its
 * window handle stands for it, and ShowWindow keeps whether it is shown. Built by
 * stubs/AquaControls/AquaControls.vbproj as libWin32Console.so; VALLATO.exe.config maps the four
 * entry points to it with Mono's dllmap.
 */
#include <stdint.h>

#define SW_HIDE 0

static int attached = 0;
static int shown = 1;

/* Fails, as on Windows, when the program already has its console. */
int AllocConsole(void)
{
  if (attached)
    return 0;
  attached = 1;
  return 1;
}

int FreeConsole(void)
{
  if (!attached)
    return 0;
  attached = 0;
  return 1;
}

/* The console's window handle: 0 while the program has no console. */
intptr_t GetConsoleWindow(void)
{
  return attached ? (intptr_t)&attached : 0;
}

/* Returns whether the window was shown before the call, as on Windows. */
int ShowWindow(intptr_t hWnd, int nCmdShow)
{
  int wasShown = shown;
  if (hWnd != (intptr_t)&attached || !attached)
    return 0;
  shown = (nCmdShow != SW_HIDE);
  return wasShown;
}
