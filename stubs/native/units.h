/* Shared by the MathCalc and Calc2006 stand-ins: unit conversion through one base unit. */
#ifndef UNITS_H
#define UNITS_H

#include <math.h>

#define PI 3.14159265358979323846

/* slot[i] holds a value in a unit worth size[i] base units. The first slot that is not 0 is the
   input; every slot is then filled from it. All 0 in, all 0 out. */
static void convert_units(double **slot, const double *size, int count)
{
    double base = 0;
    int i;
    for (i = 0; i < count; i++) {
        if (*slot[i] != 0) {
            base = *slot[i] * size[i];
            break;
        }
    }
    for (i = 0; i < count; i++)
        *slot[i] = base / size[i];
}

#endif
