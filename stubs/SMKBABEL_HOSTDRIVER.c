/* Stand-in for SMKBABEL_HOSTDRIVER.dll, the Windows driver of the simulator's I/O board,
 * force-feedback steering column and motion platform: a device, not to be had here. It has only
 * the functions that fMain calls, with the signatures of its DllImports, so that the program's
 * own code runs. Build: gcc -shared -fPIC -o libSMKBABEL_HOSTDRIVER.so SMKBABEL_HOSTDRIVER.c
 *
 * Inputs: SMKBABEL_INPUTS names a text file of lines "NAME volts", read again when it changes.
 * Trace: each call that changes what the device holds writes "function arguments" as one line to
 * the file that SMKBABEL_TRACE names, or to standard error. */
#include <locale.h>
#include <math.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>

#define CHANNELS 64

typedef struct { char name[64]; float value; } channel;
typedef struct { char key[96]; char line[192]; } kept_call;

static struct {
    channel inputs[CHANNELS];   /* volts, from the inputs file */
    int input_count;
    struct stat inputs_seen;
    channel outputs[CHANNELS];  /* values given by setValue */
    int output_count;
    kept_call calls[CHANNELS];  /* the last arguments of each call, by function (and channel) */
    int call_count;
    float mp[13];               /* 0 state; lateral/frontal axis: 7/8 positions, 9/10 torques, 11/12 speeds */
} device;

static channel *find(channel *table, int count, const char *name)
{
    for (int i = 0; i < count; i++)
        if (strcmp(table[i].name, name) == 0)
            return &table[i];
    return NULL;
}

/* Reads the inputs file when it is new or has changed; 0 when it can't be read. */
static int load_inputs(void)
{
    const char *path = getenv("SMKBABEL_INPUTS");
    struct stat now;
    if (path == NULL || stat(path, &now) != 0)
        return 0;
    if (now.st_size == device.inputs_seen.st_size && now.st_mtim.tv_sec == device.inputs_seen.st_mtim.tv_sec
        && now.st_mtim.tv_nsec == device.inputs_seen.st_mtim.tv_nsec)
        return 1;
    FILE *file = fopen(path, "r");
    if (file == NULL)
        return 0;
    channel read;
    device.input_count = 0;
    while (device.input_count < CHANNELS && fscanf(file, "%63s %f", read.name, &read.value) == 2)
        device.inputs[device.input_count++] = read;
    fclose(file);
    device.inputs_seen = now;
    return 1;
}

/* Keeps a call's arguments under key and traces them when they differ from the last ones kept. */
static void record(const char *key, const char *format, ...)
{
    char line[192];
    va_list args;
    int length = snprintf(line, sizeof line, "%s ", key);
    va_start(args, format);
    vsnprintf(line + length, sizeof line - length, format, args);
    va_end(args);

    kept_call *call = NULL;
    for (int i = 0; i < device.call_count; i++)
        if (strcmp(device.calls[i].key, key) == 0)
            call = &device.calls[i];
    if (call != NULL && strcmp(call->line, line) == 0)
        return;
    if (call == NULL && device.call_count < CHANNELS) {
        call = &device.calls[device.call_count++];
        snprintf(call->key, sizeof call->key, "%s", key);
    }
    if (call != NULL)
        snprintf(call->line, sizeof call->line, "%s", line);

    const char *path = getenv("SMKBABEL_TRACE");
    FILE *out = path != NULL ? fopen(path, "a") : stderr;
    if (out == NULL)
        return;
    fprintf(out, "%s\n", line);
    if (out != stderr)
        fclose(out);
}

int start_JALTALORBabel(void)
{
    setlocale(LC_NUMERIC, "C"); /* the inputs file and the trace use a decimal point */
    memset(&device, 0, sizeof device);
    device.mp[7] = device.mp[8] = 0.5f;
    return load_inputs();
}

float getAIValueForCalibration_JALTALORBabel(const char *name)
{
    load_inputs();
    channel *input = find(device.inputs, device.input_count, name);
    return input != NULL ? input->value : 0;
}

/* A value that setValue gave, else the input's volts over its 0..5 V span, else 0. */
float getValue_JALTALORBabel(const char *name)
{
    channel *output = find(device.outputs, device.output_count, name);
    if (output != NULL)
        return output->value;
    return getAIValueForCalibration_JALTALORBabel(name) / 5;
}

int setValue_JALTALORBabel(const char *name, float value)
{
    char key[96];
    channel *output = find(device.outputs, device.output_count, name);
    if (output == NULL && device.output_count < CHANNELS) {
        output = &device.outputs[device.output_count++];
        snprintf(output->name, sizeof output->name, "%s", name);
    }
    if (output != NULL)
        output->value = value;
    snprintf(key, sizeof key, "setValue_JALTALORBabel %s", name);
    record(key, "%g", value);
    return 1;
}

int FFB_setActive(int i) { record(__func__, "%d", i); return 1; }
int FFB_setLock(int i) { record(__func__, "%d", i); return 1; }
int FFB_setVehicleStarted(int i) { record(__func__, "%d", i); return 1; }
int FFB_setStrongness(float i) { record(__func__, "%g", i); return 1; }
int FFB_setSpeed(float i) { record(__func__, "%g", i); return 1; }

int FFB_updateWheelParameters(float left_airpressure, float right_airpressure, float wheel_type)
{
    record(__func__, "%g %g %g", left_airpressure, right_airpressure, wheel_type);
    return 1;
}

int FFB_updateRoadParameters(float friction, float rugosity)
{
    record(__func__, "%g %g", friction, rugosity);
    return 1;
}

int FFB_updateDynamicParameters(float speed, float left_lateralforce, float left_shock, float right_lateralforce, float right_shock)
{
    record(__func__, "%g %g %g %g %g", speed, left_lateralforce, left_shock, right_lateralforce, right_shock);
    return 1;
}

/* 1 ENGAGE, 0 PARK (the axes return to 0.5), 3 SW_INHIBIT. */
int MP_sendCommand(int command)
{
    record(__func__, "%d", command);
    device.mp[0] = command;
    if (command == 0)
        device.mp[7] = device.mp[8] = 0.5f;
    return 1;
}

int MP_updateMotionParameters(int optimization, int motion_type, float speed, float acc, float frontal_par, float lateral_par)
{
    record(__func__, "%d %d %g %g %g %g", optimization, motion_type, speed, acc, frontal_par, lateral_par);
    return 1;
}

/* While engaged, the frontal axis (8) moves to frontal and the lateral one (7) to lateral; their
 * speeds (12, 11) are how far each moved, their torques (10, 9) xacc and yacc. */
int MP_updateDynamicParameters(float frontal, float lateral, float xacc, float yacc, float zacc)
{
    record(__func__, "%g %g %g %g %g", frontal, lateral, xacc, yacc, zacc);
    if (device.mp[0] == 1) {
        device.mp[12] = fabsf(frontal - device.mp[8]);
        device.mp[11] = fabsf(lateral - device.mp[7]);
        device.mp[8] = frontal;
        device.mp[7] = lateral;
        device.mp[10] = xacc;
        device.mp[9] = yacc;
    }
    return 1;
}

float MP_getParameter(int id)
{
    return id >= 0 && id < 13 ? device.mp[id] : 0;
}

int MP_updateRumble(int mode, float freq, float intensity)
{
    record(__func__, "%d %g %g", mode, freq, intensity);
    return 1;
}
