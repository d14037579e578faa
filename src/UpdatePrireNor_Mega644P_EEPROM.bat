@echo off
rem PrireNor ATmega644P: EEPROM ueber den Bootloader (AVR109) schreiben. %1 = Port, %2 = Datei (.eep)
avrdude -p m644p -c avr109 -P %1 -b 19200 -U eeprom:w:%2:i 2>&1
