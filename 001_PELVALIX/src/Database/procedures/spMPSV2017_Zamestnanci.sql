-- params:
-- The year 2017 of spMPSV20XX_Zamestnanci, with every form of work.
EXEC spMPSV20XX_Zamestnanci @rok = 2017, @pouzeZamestnanceSPracPomery = 0
