/*
 * STAND-IN for the one Windows kernel32 function the program declares (Sleep, in
 * src/FTDI_Module_Layer0_V1p2.vb), so that Mono finds `Lib "kernel32"` on Linux.
 * Sleep takes a VB Long, 64 bits.
 */
#include <stdint.h>
#include <unistd.h>

void Sleep(int64_t ms)
{
    usleep((useconds_t)(ms * 1000));
}
