/* Stand-in for S500API_NEO.dll, the S500 power meter maker's Windows driver library, which is not
 * to be had here. It simulates the attached meters from the text file named by the environment
 * variable S500_METERS, one meter a line ('#' starts a comment):
 *     port serial power_dBm wavelength_nm model revision
 * Only the functions TelteZa calls are here. A string query on a port with no meter returns -1,
 * the driver's error count. isLicensed always answers 0: the stand-in licenses no meter.
 * Built as libS500API_NEO.so, where Mono looks for "S500API_NEO.dll". */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define MAX_METERS 64

typedef struct {
    char port[64], serial[64], model[64], rev[64];
    double power;
    int wavelength;
} Meter;

static Meter meters[MAX_METERS];
static int meter_count;
static char loaded_path[1024];
static char last_error[256] = "No error";

/* Reads the meters file again when S500_METERS names another file; wavelengths set since the
 * last read are kept until then. */
static void load(void) {
    const char *path = getenv("S500_METERS");
    char line[512];
    FILE *f;
    if (path == NULL || strcmp(path, loaded_path) == 0) return;
    snprintf(loaded_path, sizeof loaded_path, "%s", path);
    meter_count = 0;
    f = fopen(path, "r");
    if (f == NULL) return;
    while (meter_count < MAX_METERS && fgets(line, sizeof line, f) != NULL) {
        Meter *m = &meters[meter_count];
        if (line[0] != '#' && sscanf(line, "%63s %63s %lf %d %63s %63s", m->port, m->serial,
                                     &m->power, &m->wavelength, m->model, m->rev) == 6)
            meter_count++;
    }
    fclose(f);
}

static Meter *find(const char *port) {
    int i;
    load();
    for (i = 0; i < meter_count; i++)
        if (strcmp(meters[i].port, port) == 0) return &meters[i];
    snprintf(last_error, sizeof last_error, "No S500 meter on %s", port);
    return NULL;
}

/* Writes text into the caller's buffer of size bytes and returns its length. */
static int put(const char *text, char *buf, int size) {
    int n = (int)strlen(text);
    if (size <= 0) return 0;
    if (n > size - 1) n = size - 1;
    memcpy(buf, text, n);
    buf[n] = '\0';
    return n;
}

int openMonitor(const char *port) { return find(port) != NULL; }

int closeMonitor(const char *port) { return find(port) != NULL; }

int getSerial(const char *port, char *sn, int size) {
    Meter *m = find(port);
    return m ? put(m->serial, sn, size) : -1;
}

double getPower(const char *port) {
    Meter *m = find(port);
    return m ? m->power : 100.0;
}

int setWavelength(const char *port, int wavelength) {
    Meter *m = find(port);
    if (m == NULL) return 0;
    m->wavelength = wavelength;
    return 1;
}

int getWavelength(const char *port) {
    Meter *m = find(port);
    return m ? m->wavelength : 0;
}

int setLicenseFilePath(const char *port, const char *path) {
    (void)path;
    return find(port) != NULL;
}

int isLicensed(const char *port) {
    if (find(port) != NULL)
        snprintf(last_error, sizeof last_error, "%s has no licence", port);
    return 0;
}

int getModel(const char *port, char *buf, int size) {
    Meter *m = find(port);
    return m ? put(m->model, buf, size) : -1;
}

int getRevInfo(const char *port, char *buf, int size) {
    Meter *m = find(port);
    return m ? put(m->rev, buf, size) : -1;
}

int getLastError(const char *port, char *buf, int size) {
    (void)port;
    return put(last_error, buf, size);
}
