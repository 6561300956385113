/* Stand-in for MathCalc.dll, a native Windows library that can't be had: the exports that
   PBmodule calls, computed here. Weights are in US pounds from inches and a density in lb/cu in. */
#include "units.h"

double RECTWIEGHT(double *density, double *width, double *length, double *height)
{
    return *density * *width * *length * *height;
}

double ROUNDWIEGHT(double *density, double *diameter, double *length)
{
    return *density * PI / 4 * *diameter * *diameter * *length;
}

double TUBEWIEGHT(double *density, double *outside, double *inside, double *length)
{
    return *density * PI / 4 * (*outside * *outside - *inside * *inside) * *length;
}

/* From whichever of the four holds a value, the other three. */
void CIRCLES(double *diameter, double *radius, double *circumference, double *area)
{
    double r = 0;
    if (*diameter != 0)
        r = *diameter / 2;
    else if (*radius != 0)
        r = *radius;
    else if (*circumference != 0)
        r = *circumference / (2 * PI);
    else if (*area != 0)
        r = sqrt(*area / PI);
    *diameter = 2 * r;
    *radius = r;
    *circumference = 2 * PI * r;
    *area = PI * r * r;
}

/* The circumference by Ramanujan's approximation. */
void OVAL(double *radius_a, double *radius_b, double *area, double *circumference)
{
    double a = *radius_a, b = *radius_b;
    *area = PI * a * b;
    *circumference = PI * (3 * (a + b) - sqrt((3 * a + b) * (a + 3 * b)));
}

void RECTANGLE(double *side_a, double *side_b, double *diagonal, double *area)
{
    *diagonal = sqrt(*side_a * *side_a + *side_b * *side_b);
    *area = *side_a * *side_b;
}

/* The right angle is A, so side a is the hypotenuse. From any two of the five inputs of which at
   least one is a side, all six; angles in degrees. */
void RIGHTTRIANGLE(double *a, double *b, double *c, double *angle_b, double *angle_c, double *area)
{
    double radians;
    if (*angle_b == 0 && *angle_c != 0)
        *angle_b = 90 - *angle_c;
    radians = *angle_b * PI / 180;
    if (*b != 0 && *c != 0)
        *a = sqrt(*b * *b + *c * *c);
    else if (*a != 0 && *b != 0)
        *c = sqrt(*a * *a - *b * *b);
    else if (*a != 0 && *c != 0)
        *b = sqrt(*a * *a - *c * *c);
    else if (*angle_b == 0)
        return;
    else if (*a != 0) {
        *b = *a * sin(radians);
        *c = *a * cos(radians);
    } else if (*b != 0) {
        *a = *b / sin(radians);
        *c = *b / tan(radians);
    } else if (*c != 0) {
        *a = *c / cos(radians);
        *b = *c * tan(radians);
    } else
        return;
    *angle_b = atan2(*b, *c) * 180 / PI;
    *angle_c = 90 - *angle_b;
    *area = *b * *c / 2;
}

void CONVERTLENGTH(double *inch, double *millimeter, double *microinch, double *micron,
                   double *centimeter, double *meter, double *kilometer, double *feet,
                   double *mile, double *yard)
{
    double *slot[] = { inch, millimeter, microinch, micron, centimeter, meter, kilometer, feet, mile, yard };
    static const double meters[] = { 0.0254, 0.001, 0.0254e-6, 1e-6, 0.01, 1, 1000, 0.3048, 1609.344, 0.9144 };
    convert_units(slot, meters, 10);
}

/* Tons are US short tons. */
void CONVERTWEIGHT(double *grams, double *kilograms, double *ounces, double *pounds,
                   double *grains, double *tons, double *milligrams)
{
    double *slot[] = { grams, kilograms, ounces, pounds, grains, tons, milligrams };
    static const double in_grams[] = { 1, 1000, 28.349523125, 453.59237, 0.06479891, 907184.74, 0.001 };
    convert_units(slot, in_grams, 7);
}
