/* Stand-in for Calc2006.dll, a native Windows library that can't be had: the exports that
   PBmodule calls, computed here. Weights are in US pounds from inches and a density in lb/cu in. */
#include "units.h"

/* Fills the five scales from a temperature in kelvin. */
static void temperatures(double kelvin, double *celsius, double *kelvin_out, double *fahrenheit,
                         double *rankine, double *reaumur)
{
    *kelvin_out = kelvin;
    *celsius = kelvin - 273.15;
    *fahrenheit = *celsius * 9 / 5 + 32;
    *rankine = kelvin * 9 / 5;
    *reaumur = *celsius * 4 / 5;
}

void CONVERTCELSIUS(double *c, double *k, double *f, double *r, double *re)
{
    temperatures(*c + 273.15, c, k, f, r, re);
}

void CONVERTKELVIN(double *c, double *k, double *f, double *r, double *re)
{
    temperatures(*k, c, k, f, r, re);
}

void CONVERTFAHRENHEIT(double *c, double *k, double *f, double *r, double *re)
{
    temperatures((*f - 32) * 5 / 9 + 273.15, c, k, f, r, re);
}

void CONVERTRANKINE(double *c, double *k, double *f, double *r, double *re)
{
    temperatures(*r * 5 / 9, c, k, f, r, re);
}

void CONVERTREAUMUR(double *c, double *k, double *f, double *r, double *re)
{
    temperatures(*re * 5 / 4 + 273.15, c, k, f, r, re);
}

void CONVERTPRESSURE(double *psi, double *kg_sq_cm, double *bars, double *atmospheres,
                     double *torr, double *pascals)
{
    double *slot[] = { psi, kg_sq_cm, bars, atmospheres, torr, pascals };
    static const double in_pascals[] = { 6894.757293168, 98066.5, 100000, 101325, 101325.0 / 760, 1 };
    convert_units(slot, in_pascals, 6);
}

double SPHEREWIEGHT(double *diameter, double *density)
{
    return *density * PI / 6 * *diameter * *diameter * *diameter;
}

double HOLLOWSPHEREWIEGHT(double *outside, double *inside, double *density)
{
    return *density * PI / 6 * (*outside * *outside * *outside - *inside * *inside * *inside);
}

double CONEWIEGHT(double *base_diameter, double *height, double *density)
{
    return *density * PI / 12 * *base_diameter * *base_diameter * *height;
}

/* A ton of refrigeration is 12000 BTU an hour. */
void CONVERTPOWER(double *kilowatts, double *watts, double *btu_hour, double *horsepower,
                  double *gigajoule_second, double *ton_refrigeration, double *joule_minute)
{
    double *slot[] = { kilowatts, watts, btu_hour, horsepower, gigajoule_second, ton_refrigeration, joule_minute };
    static const double in_watts[] = { 1000, 1, 1055.05585262 / 3600, 745.69987158227022, 1e9,
                                       12000 * 1055.05585262 / 3600, 1.0 / 60 };
    convert_units(slot, in_watts, 7);
}

void CONVERTENERGY(double *watt_hour, double *kilowatt_hour, double *btu, double *horsepower_hour,
                   double *foot_pound, double *inch_ounce, double *electron_volt)
{
    double *slot[] = { watt_hour, kilowatt_hour, btu, horsepower_hour, foot_pound, inch_ounce, electron_volt };
    static const double in_joules[] = { 3600, 3.6e6, 1055.05585262, 745.69987158227022 * 3600,
                                        1.3558179483314004, 0.0254 * 0.27801385095378125,
                                        1.602176634e-19 };
    convert_units(slot, in_joules, 7);
}

void CONVERTTORQUE(double *lb_ft, double *lb_in, double *oz_in, double *dyne_cm, double *n_m,
                   double *n_cm, double *kg_m, double *gr_cm)
{
    double *slot[] = { lb_ft, lb_in, oz_in, dyne_cm, n_m, n_cm, kg_m, gr_cm };
    static const double in_newton_meters[] = { 1.3558179483314004, 0.1129848290276167,
                                               0.0254 * 0.27801385095378125, 1e-7, 1, 0.01,
                                               9.80665, 9.80665e-5 };
    convert_units(slot, in_newton_meters, 8);
}

/* Mil: 6400 to the circle; sign: 30 degrees. */
void CONVERTANGLE(double *circle, double *degree, double *grad, double *mil, double *minute,
                  double *octant, double *quadrant, double *radian, double *revolution,
                  double *right_angle, double *second, double *sextant, double *sign, double *turn)
{
    double *slot[] = { circle, degree, grad, mil, minute, octant, quadrant, radian, revolution,
                       right_angle, second, sextant, sign, turn };
    static const double in_degrees[] = { 360, 1, 0.9, 360.0 / 6400, 1.0 / 60, 45, 90, 180 / PI,
                                         360, 90, 1.0 / 3600, 60, 30, 360 };
    convert_units(slot, in_degrees, 14);
}
