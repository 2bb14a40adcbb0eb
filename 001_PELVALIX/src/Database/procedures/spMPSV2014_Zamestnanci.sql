-- params:
-- The year 2014 of spMPSV20XX_Zamestnanci, with every form of work.
EXEC spMPSV20XX_Zamestnanci @rok = 2014, @pouzeZamestnanceSPracPomery = 0
