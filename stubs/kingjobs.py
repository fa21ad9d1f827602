#!/usr/bin/env python3
# STAND-IN for the accounting package's batch runner ("King Jobs"), which is not part of these sources.
# Takes the arguments Excel2King passes (admin code, job number, job file, log file), reads the job
# file and appends one line to the log: the job number, the admin code and the number of records.
# It imports nothing into any administration.
import sys, datetime, xml.etree.ElementTree as ET

admincode, jobnr, jobbestand, logbestand = sys.argv[1:5]
# The export is <KING_TYPE><CONTAINER><RECORD/>...</CONTAINER></KING_TYPE>: the records are the
# children of the root's first element.
containers = list(ET.parse(jobbestand).getroot())
records = len(list(containers[0])) if containers else 0
with open(logbestand, "a", encoding="utf-8") as log:
    log.write(f"{datetime.datetime.now():%d-%m-%Y %H:%M:%S} job {jobnr} administratie {admincode}: "
              f"{records} records gelezen uit {jobbestand}\n")
