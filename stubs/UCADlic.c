/* Stand-in for the licence library UCADlic.dll, which can't be had: it always refuses.
   license() takes the six fields of fourier.dat and the key as the Declare in Form2 passes
   them, and writes "Case2" (bad licence file) into the result buffer, whatever it is given. */
#include <string.h>

void license(const char *field1, const char *field2, const char *field3, const char *field4,
             const char *field5, const char *field6, const char *key, char *result)
{
    strcpy(result, "Case2");
}
