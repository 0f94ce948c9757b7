/*
 * STAND-IN for the one Windows kernel32 function the program declares (Sleep, in
 * src/FTDI_Module_Layer0_V1p2.vb), so that Mono finds `Lib "kernel32"` on Linux.
 * Sleep takes a VB Integer, 32 bits, as Windows' DWORD.
 */
#include <stdint.h>
#include <unistd.h>

void Sleep(uint32_t ms)
{
    usleep((useconds_t)(ms * 1000));
}
