-- params: @pouzeZamestnanceSPracPomery
-- The year 2020 of spMPSV20XX_Zamestnanci.
EXEC spMPSV20XX_Zamestnanci @rok = 2020, @pouzeZamestnanceSPracPomery = @pouzeZamestnanceSPracPomery
