/* Stand-in for HelicalGear.dll, a native Windows library that can't be had: SPURGEAR and
   HELICALGEAR, by the standard formulas for full-depth involute gears. Angles come in degrees,
   sizes in inches, diametral pitches in teeth per inch of pitch diameter. */
#include <math.h>

#define PI 3.14159265358979323846

static double involute(double angle)
{
    return tan(angle) - angle;
}

/* The angle whose involute is value, by Newton's method. */
static double arc_involute(double value)
{
    double angle = cbrt(3 * value);
    int i;
    for (i = 0; i < 30 && angle != 0; i++)
        angle -= (involute(angle) - value) / (tan(angle) * tan(angle));
    return angle;
}

/* Works in the plane of rotation: pitch and pressure are the transverse ones, normal_pitch sets
   the addendum, dedendum and standard wire, and base_helix is 0 for a spur gear. A wire of 0
   means the standard one. */
static void gear(double teeth, double pitch, double normal_pitch, double pressure,
                 double base_helix, double pitch_diameter, double backlash, double *outside,
                 double *wire, double *over_wires, double *real_pitch, double *real_teeth,
                 double *root)
{
    double diameter = teeth / pitch;
    double thickness = PI / (2 * pitch) - backlash;
    double contact, centers;

    if (*wire == 0)
        *wire = 1.728 / normal_pitch;
    contact = arc_involute(thickness / diameter + involute(pressure)
                           + *wire / (diameter * cos(pressure) * cos(base_helix)) - PI / teeth);
    centers = diameter * cos(pressure) / cos(contact);
    if (fmod(teeth, 2) != 0)
        centers *= cos(PI / (2 * teeth));

    *outside = diameter + 2 / normal_pitch;
    *root = diameter - 2.5 / normal_pitch;
    *over_wires = centers + *wire;
    *real_pitch = diameter;
    *real_teeth = pitch_diameter * pitch;
}

void SPURGEAR(double *teeth, double *pitch, double *pressure_angle, double *pitch_diameter,
              double *backlash, double *outside, double *wire, double *over_wires,
              double *real_pitch, double *real_teeth, double *root)
{
    *wire = 0;
    gear(*teeth, *pitch, *pitch, *pressure_angle * PI / 180, 0, *pitch_diameter, *backlash,
         outside, wire, over_wires, real_pitch, real_teeth, root);
}

/* pitch is the diametral pitch in the plane of rotation, pressure_angle the normal one. */
void HELICALGEAR(double *teeth, double *pitch, double *pressure_angle, double *helix_angle,
                 double *pitch_diameter, double *backlash, double *outside, double *wire,
                 double *over_wires, double *real_pitch, double *real_teeth, double *root)
{
    double helix = *helix_angle * PI / 180;
    double pressure = atan(tan(*pressure_angle * PI / 180) / cos(helix));
    double base_helix = atan(tan(helix) * cos(pressure));
    gear(*teeth, *pitch, *pitch / cos(helix), pressure, base_helix, *pitch_diameter, *backlash,
         outside, wire, over_wires, real_pitch, real_teeth, root);
}
