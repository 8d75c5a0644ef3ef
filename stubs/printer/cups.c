/*
 * Stand-in for the printing system (CUPS) that Mono's System.Drawing asks for the printers: a plain
 * device stand-in with one printer, the default, so that a template's print button is enabled. What
 * is printed goes through the Word stand-in, which writes it to a file (WORD_PRINT_OUT).
 * Built as libcups.so.2 (printer.targets); stubs/start.sh and tests/run.sh put it on LD_LIBRARY_PATH.
 */
#include <stdlib.h>

typedef struct {
    char *name, *value;
} cups_option_t;

typedef struct {
    char *name, *instance;
    int is_default, num_options;
    cups_option_t *options;
} cups_dest_t;

static char printer[] = "Stand-in printer";

const char *cupsGetDefault(void)
{
    return printer;
}

int cupsGetDests(cups_dest_t **dests)
{
    *dests = calloc(1, sizeof(cups_dest_t));
    (*dests)->name = printer;
    (*dests)->is_default = 1;
    return 1;
}

void cupsFreeDests(int count, cups_dest_t *dests)
{
    (void)count;
    free(dests);
}
