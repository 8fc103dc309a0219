/* Stands in for gabout.dll, the native About/help window library that MDIParent1 calls
   through GuidaAbout (menu "Guida-About"). Built as libgabout.so beside the program.
   It takes the call, writes the product code it was given to standard output and returns 0.
   Strings arrive as ANSI text (Declare without Ansi/Unicode). */
#include <stdint.h>
#include <stdio.h>

int32_t GuidaAbout(const char *CartellaPrg, const char *CodProd, int64_t Handle, const char *Reserved)
{
    printf("GuidaAbout %s\n", CodProd ? CodProd : "");
    fflush(stdout);
    return 0;
}
